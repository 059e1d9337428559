' Builds the outline of a rectangle whose four corners can each be rounded by a different radius,
' as a GraphicsPath for drawing or clipping curved buttons. The path is traced clockwise from the
' top-left corner. Each corner adds a quarter arc when its radius is above zero, or a sharp vertex
' otherwise, and straight edges join the corners.
Imports System.Drawing.Drawing2D
Imports System
Imports System.Net.Mail
Imports System.Data.SqlClient
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


#Region "Curve button"

    ''' <summary>
    ''' Any radius that is zero or negative gives a square corner, because each corner tests for a
    ''' value greater than zero. The caller owns the returned path and should dispose it.
    ''' </summary>
    Private Function DrawCurv(displayRectangle As System.Drawing.Rectangle, cornerRadius As CornerRadius) As System.Drawing.Drawing2D.GraphicsPath

        Dim path As New System.Drawing.Drawing2D.GraphicsPath()

        Try

            path.StartFigure()

            ' d is an inset taken off the right and bottom edges; at 0 the outline runs exactly
            ' along Right and Bottom.
            Dim d As Integer = 0

            Dim topLeft = New PointF()

            Dim lineTopLeft = New PointF()

            Dim topRight = New PointF()

            Dim lineTopRight = New PointF()
            Dim bottomRight = New PointF()
            Dim lineBottomRight = New PointF()
            Dim bottomLeft = New PointF()
            Dim lineBottomLeft = New PointF()

            If cornerRadius.TopLeft > 0 Then

                ' The arc's bounding square is twice the radius wide. Starting at 180 degrees and
                ' sweeping 90 runs from the left edge up to the top edge, ending at lineTopLeft.
                path.AddArc(displayRectangle.Left,
                displayRectangle.Top,
                cornerRadius.TopLeft * 2,
                cornerRadius.TopLeft * 2,
                180,
                90)
                topLeft.X = displayRectangle.Left
                topLeft.Y = displayRectangle.Top + cornerRadius.TopLeft

                lineTopLeft.X = displayRectangle.Left + cornerRadius.TopLeft
                lineTopLeft.Y = displayRectangle.Top
            Else
                topLeft.X = displayRectangle.Left
                topLeft.Y = displayRectangle.Top

                lineTopLeft.X = displayRectangle.Left
                lineTopLeft.Y = displayRectangle.Top
            End If

            If cornerRadius.TopRight > 0 Then
                lineTopRight.X = displayRectangle.Right - (cornerRadius.TopRight + d)
                lineTopRight.Y = displayRectangle.Top

                topRight.X = displayRectangle.Right - d
                topRight.Y = displayRectangle.Top + cornerRadius.TopRight

                ' GraphicsPath joins each new segment to the end of the previous one within a
                ' figure, so only the arc endpoints need to line up.
                path.AddLine(lineTopLeft, lineTopRight)

                ' Example for the rectangle (0,0,100,40) with TopRight 10: the line ends at
                ' (90,0), and the arc box (80,0,20,20) sweeps from 270 to 360 degrees, ending at
                ' (100,10), which is topRight.
                path.AddArc(displayRectangle.Right - d - cornerRadius.TopRight * 2,
                displayRectangle.Top,
                cornerRadius.TopRight * 2,
                cornerRadius.TopRight * 2,
                270,
                90)
            Else
                lineTopRight.X = displayRectangle.Right - d
                lineTopRight.Y = displayRectangle.Top

                topRight.X = displayRectangle.Right - d
                topRight.Y = displayRectangle.Top


                path.AddLine(lineTopLeft, lineTopRight)
            End If

            ' bottomRight
            If cornerRadius.BottomRight > 0 Then
                bottomRight.X = displayRectangle.Right - d
                bottomRight.Y = displayRectangle.Bottom - d - cornerRadius.BottomRight

                lineBottomRight.X = displayRectangle.Right - d - cornerRadius.BottomRight
                lineBottomRight.Y = displayRectangle.Bottom - d
                path.AddLine(topRight, bottomRight)
                ' Starting at 0 degrees, this arc runs from the right edge down to the bottom
                ' edge, ending at lineBottomRight.
                path.AddArc(displayRectangle.Right - d - cornerRadius.BottomRight * 2,
                 displayRectangle.Bottom - d - cornerRadius.BottomRight * 2,
                 cornerRadius.BottomRight * 2,
                 cornerRadius.BottomRight * 2,
                 0,
                 90)
            Else
                bottomRight.Y = displayRectangle.Bottom - d
                bottomRight.X = displayRectangle.Right - d

                lineBottomRight.Y = displayRectangle.Bottom - d
                lineBottomRight.X = displayRectangle.Right - d
                path.AddLine(topRight, bottomRight)
            End If

            ' bottomLeft
            If cornerRadius.BottomLeft > 0 Then
                bottomLeft.X = displayRectangle.Left + cornerRadius.BottomLeft
                bottomLeft.Y = displayRectangle.Bottom - d

                lineBottomLeft.X = displayRectangle.Left
                lineBottomLeft.Y = displayRectangle.Bottom - d - cornerRadius.BottomLeft
                path.AddLine(lineBottomRight, bottomLeft)
                ' Starting at 90 degrees, this arc runs from the bottom edge up to the left edge,
                ' ending at lineBottomLeft.
                path.AddArc(displayRectangle.Left,
                 displayRectangle.Bottom - d - cornerRadius.BottomLeft * 2,
                 cornerRadius.BottomLeft * 2,
                 cornerRadius.BottomLeft * 2,
                 90,
                 90)
            Else
                bottomLeft.Y = displayRectangle.Bottom - d
                bottomLeft.X = displayRectangle.Left

                lineBottomLeft.Y = displayRectangle.Bottom - d
                lineBottomLeft.X = displayRectangle.Left
                path.AddLine(lineBottomRight, bottomLeft)
            End If

            ' This closing edge returns to topLeft, the point where the first arc or corner began.
            path.AddLine(lineBottomLeft, topLeft)
            path.CloseAllFigures()

            Return path

        Catch ex As Exception
            ' A bare Throw rethrows the original exception and keeps its stack trace.
            Throw
        End Try

    End Function
#End Region

End Class
