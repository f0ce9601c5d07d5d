Imports System.Windows.Forms
Imports Xunit

Public Class StartTests

    <Fact>
    Public Sub MainWindowOpensWithItsIconAndClosingItSavesTheSettings()
        Dim saved = False
        ' Records whether settings are saved during the run.
        AddHandler Global.My.Settings.SettingsSaving, Sub() saved = True
        Dim window As Form = Nothing
        Dim closeWhenShown As EventHandler =
            Sub()
                ' Idle fires repeatedly; the null check makes this close only once, after the
                ' first form appears.
                If window Is Nothing AndAlso Application.OpenForms.Count > 0 Then
                    window = Application.OpenForms(0)
                    window.Close()
                End If
            End Sub
        AddHandler Application.Idle, closeWhenShown

        ' Blocks until the closed form ends the message loop.
        Global.My.MyProject.Application.Run(New String() {})

        ' Detached so this shared static event does not reach later tests.
        RemoveHandler Application.Idle, closeWhenShown
        Assert.IsType(Of MainWindow)(window)
        ' Icon does not override Equals, so the icons are compared by their saved bytes.
        Assert.Equal(IconBytes(Global.My.Resources.wOOfer), IconBytes(window.Icon))
        Assert.True(saved)
    End Sub

    Private Shared Function IconBytes(icon As System.Drawing.Icon) As Byte()
        Using stream As New System.IO.MemoryStream()
            icon.Save(stream)
            Return stream.ToArray()
        End Using
    End Function
End Class
