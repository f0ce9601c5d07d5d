''' <summary>
''' Main application form; its constructor sets the window icon from resources.
''' </summary>
Public Class MainWindow
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Icon = My.Resources.wOOfer
    End Sub
End Class
