' Stand-in for the XX_CustPanel control, which no package registry serves: a Panel that paints its
' background as a gradient from BackColor to BackColor2 in the GradientMode direction, with corners
' rounded by Curvature and its border drawn in BorderColor. Only what frmSvcConfig's designer sets.

Public Enum LinearGradientMode
    Vertical = Drawing2D.LinearGradientMode.Vertical
End Enum

Public Class CustomPanel
    Inherits Panel

    Public Property BackColor2 As Color = Color.White
    Public Property BorderColor As Color = Color.Black
    Public Property Curvature As Integer
    Public Property GradientMode As LinearGradientMode = LinearGradientMode.Vertical

    Public Sub New()
        SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
    End Sub

    ' The rounded border replaces the square one that Panel would draw for its BorderStyle.
    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            cp.Style = cp.Style And Not &H800000
            cp.ExStyle = cp.ExStyle And Not &H200
            Return cp
        End Get
    End Property

    Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
        Dim r As New Rectangle(0, 0, Width - 1, Height - 1)
        Dim d As Integer = Math.Max(1, Curvature * 2)
        Using path As New Drawing2D.GraphicsPath, pen As New Pen(BorderColor),
              brush As New Drawing2D.LinearGradientBrush(ClientRectangle, BackColor, BackColor2, CType(GradientMode, Drawing2D.LinearGradientMode))
            path.AddArc(r.X, r.Y, d, d, 180, 90)
            path.AddArc(r.Right - d, r.Y, d, d, 270, 90)
            path.AddArc(r.Right - d, r.Bottom - d, d, d, 0, 90)
            path.AddArc(r.X, r.Bottom - d, d, d, 90, 90)
            path.CloseFigure()
            e.Graphics.Clear(Parent.BackColor)
            e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            e.Graphics.FillPath(brush, path)
            If BorderStyle <> BorderStyle.None Then e.Graphics.DrawPath(pen, path)
        End Using
    End Sub
End Class
