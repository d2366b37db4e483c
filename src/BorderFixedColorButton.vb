''' <summary>
''' A flat button whose edge is always drawn in FlatAppearance.BorderColor, whatever its BackColor
''' and ForeColor are.
''' </summary>
Public Class BorderFixedColorButton
    Inherits Button

    Protected Overrides Sub OnPaint(ByVal pevent As PaintEventArgs)
        MyBase.OnPaint(pevent)
        ControlPaint.DrawBorder(pevent.Graphics, ClientRectangle, FlatAppearance.BorderColor, ButtonBorderStyle.Solid)
    End Sub

End Class
