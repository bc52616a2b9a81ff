''' <summary>
''' A form that takes the embedded bg1 image as its background when constructed.
''' </summary>
Public Class Form1
    Inherits Form

    Public Sub New()
        Me.BackgroundImage = My.Resources.bg1
    End Sub
End Class
