''' <summary>
''' A flat button that never draws a frame: no focus rectangle and no default-button border.
''' </summary>
Public Class BorderlessButton
    Inherits Button

    Protected Overrides ReadOnly Property ShowFocusCues As Boolean
        Get
            Return False
        End Get
    End Property

    Public Overrides Sub NotifyDefault(ByVal value As Boolean)
        MyBase.NotifyDefault(False)
    End Sub

End Class
