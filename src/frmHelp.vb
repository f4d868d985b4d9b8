''' <summary>
''' The help window that cmdヘルプ on the calculator shows, modeless, through its default instance.
''' </summary>
Public Class frmHelp

    Private Sub cmd終了_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd終了.Click

        Me.Close()

    End Sub

End Class
