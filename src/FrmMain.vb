''' <summary>
''' Loads the saved settings when the form opens and writes them back as it closes; the test button
''' hides this form and shows FrmTest on top.
''' </summary>
Public Class FrmMain

    Private Sub FrmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        データロード()
    End Sub

    Private Sub FrmMain_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        データセーブ()
    End Sub

    Private Sub BtnTest_Click(sender As Object, e As EventArgs) Handles BtnTest.Click
        Me.Visible = False
        FrmTest.TopMost = True
        FrmTest.Show()
    End Sub

End Class
