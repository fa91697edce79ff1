''' <summary>
''' When closed, this form hides itself and shows FrmMain again at normal window size.
''' </summary>
Public Class FrmTest

    Private Sub FrmTest_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Me.TopMost = False
        Me.Visible = False

        FrmMain.Visible = True
        FrmMain.WindowState = FormWindowState.Normal

    End Sub

End Class
