''' <summary>
''' Main window; its constructor sets the cover bitmap resource as the form's background image.
''' </summary>
Public Class Form1
    Inherits Global.System.Windows.Forms.Form

    Public Sub New()
        Me.BackgroundImage = My.Resources.cover
    End Sub
End Class
