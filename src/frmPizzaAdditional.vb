''' <summary>
''' Lists and edits the additional toppings a pizza can have. The product screen sets t_productID and shows this
''' dialog. Each item has a name and a cost that is added to the price when it is chosen.
''' </summary>
Public Class frmPizzaAdditional

    ''' <summary>
    ''' Shared, so the caller can set it before showing the dialog, and every load, add and delete
    ''' reads it. It keeps its last value between openings and starts at 0.
    ''' </summary>
    Public Shared t_productID As Integer = 0

    Dim mainFunctions As New JALRATIX.Common.mainFunctions
    ''' <summary>
    ''' Filled together with the grid by doLoad, so row i of dgItems shows items(i). btnDelete
    ''' depends on that to find the item behind the selected row.
    ''' </summary>
    Dim items As New List(Of DTO.Product.customProducts)

    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Chr(Keys.Escape) is character 27, which KeyPress reports for the Escape key. Handled is
        ' set first so the key goes no further before the form closes.
        If e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    Private Sub frmPizzaAdditional_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Disposing here frees the controls as soon as the form closes, so showing the dialog
        ' again needs a new instance.
        Me.Dispose()
    End Sub

    Private Sub frmPizzaAdditional_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dgItems.Columns.Add("Item", "Item")
        dgItems.Columns.Add("Cost", "Cost")
        dgItems.Columns(0).Width = 300
        dgItems.Columns(1).Width = 120
        ' The two columns must exist before doLoad adds rows of two values each.
        doLoad()
        t_item.Select()
    End Sub

    Sub doLoad()
        Dim theDAO As New DAO.Pizza.pizzaDAOImpl
        ' The whole list is replaced on every call, so the grid always reflects what
        ' getPizzaAdditional returns for the current t_productID.
        items = theDAO.getPizzaAdditional(t_productID)
        ' Clearing first stops rows from piling up when doLoad runs again after an add or delete.
        dgItems.Rows.Clear()
        For Each item As DTO.Product.customProducts In items
            ' {0:C} formats the cost as currency in the current culture, so 2.5 shows as $2.50
            ' under en-US. Only the grid text is formatted; items keeps the Double.
            dgItems.Rows.Add(item.t_itemProperty, String.Format("{0:C}", item.t_itemCostProperty))
        Next
    End Sub

    Private Sub t_cost_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_cost.KeyPress
        ' Key filtering is handed to mainFunctions. Whatever text gets through is still parsed by
        ' CDbl in btnAdd_Click, which falls back to 0.
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    ''' <summary>
    ''' An empty cost is saved as 0.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Because of Trim, a name made only of spaces counts as empty and shows the message
        ' instead of saving.
        If t_item.Text.Trim = "" Then
            frmInformation.lblInformation.Text = "Please enter the item name."
            frmInformation.ShowDialog()
            Exit Sub
        End If
        Dim item As New DTO.Product.customProducts
        item.productIDProperty = t_productID
        item.t_itemProperty = t_item.Text.Trim
        Try
            ' CDbl uses the current culture, so "2.50" gives 2.5. Empty or unparsable text throws
            ' and ends in the Catch below.
            item.t_itemCostProperty = CDbl(t_cost.Text)
        Catch ex As Exception
            item.t_itemCostProperty = 0
        End Try
        Dim theDAO As New DAO.Pizza.pizzaDAOImpl
        theDAO.addPizzaAdditional(item)
        t_item.Text = ""
        t_cost.Text = ""
        ' Reloading from the DAO shows the new item as stored, in the order getPizzaAdditional
        ' returns it.
        doLoad()
        t_item.Select()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' With no row selected, nothing is deleted. With several rows selected, only
        ' SelectedRows(0) is used.
        If dgItems.SelectedRows.Count = 0 Then Exit Sub
        Dim item As DTO.Product.customProducts = items(dgItems.SelectedRows(0).Index)
        item.productIDProperty = t_productID
        Dim theDAO As New DAO.Pizza.pizzaDAOImpl
        theDAO.deletePizzaAdditional(item)
        ' The reload drops the deleted row and lines items up with the grid again, ready for the
        ' next delete.
        doLoad()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
