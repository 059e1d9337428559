Public Class OrderingTests
    <Fact>
    Public Sub Smoke()
        Till.Run(Sub()
                     Dim m = Till.Main
                     Dim pid = TillData.NewProduct("Smoke Burger", "Smoke", 12.5)
                     TillData.PutOnButton(pid, "Smoke Burger", 1, 1)
                     Till.ReloadCache()
                     Till.Login()
                     Console.WriteLine("loggedIn=" & JALRATIX.Common.Constants.isLoggedIn & " floorVisible=" & m.xPanel_Floor.Visible & " trial=" & m.xPanel_Trial.Location.ToString)
                     Till.Click(m.btnGetTakeaway)
                     Console.WriteLine("table=" & JALRATIX.frmMain.TableTakeawaySelected & " mainVisible=" & m.xPanel_Main.Visible & " cat1=" & m.btn_cat_1.Text & " pro1=" & m.btn_pro_1.Text)
                     m.btn_cat_1.PerformClick()
                     Till.Pump()
                     Console.WriteLine("after cat: pro1=" & m.btn_pro_1.Text & " canFocus=" & m.btn_pro_1.CanFocus)
                     Till.Tap(m.btn_pro_1)
                     Console.WriteLine("focused=" & m.btn_pro_1.Focused & " cart=" & JALRATIX.frmMain.cartDTO.Count & " total=" & JALRATIX.frmMain.orderTotal)
                     Console.WriteLine("dialogs=" & String.Join(" // ", Till.Dialogs))
                 End Sub)
    End Sub
End Class
