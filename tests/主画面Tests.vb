' FrmMain's jobs and the Shift_JIS data file, through FrmMain's default instance as ファイル uses it.
Public Class 主画面Tests
    Implements IDisposable

    ''' <summary>
    ''' Each test instance gets its own random folder under the temp path, so a test sees no data
    ''' file until 書く writes one.
    ''' </summary>
    Private ReadOnly 一時ディレクトリ As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.IO.Path.GetRandomFileName())

    ''' <summary>
    ''' ファイル's paths are shared module state, so pointing them here sends every load and save by
    ''' FrmMain into this test's folder.
    ''' </summary>
    Public Sub New()
        ファイル.格納先ディレクトリ = 一時ディレクトリ
        ファイル.格納先フルパス = System.IO.Path.Combine(一時ディレクトリ, "data.txt")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If System.IO.Directory.Exists(一時ディレクトリ) Then System.IO.Directory.Delete(一時ディレクトリ, True)
    End Sub

    Private Shared ReadOnly Property 主画面 As FrmMain
        Get
            Return Global.ぐるぐるスキッパー.My.MyProject.Forms.FrmMain
        End Get
    End Property

    Private Sub 書く(ParamArray 行() As String)
        System.IO.Directory.CreateDirectory(一時ディレクトリ)
        ' Shift_JIS is the encoding the loader reads, so the Japanese keys match.
        System.IO.File.WriteAllLines(ファイル.格納先フルパス, 行, System.Text.Encoding.GetEncoding("shift_jis"))
    End Sub

    <Fact>
    Public Sub 主画面は開くと設定を読み閉じると書き戻す()
        書く("ビープ音,1", "サイズ確認,0", "標準サイズ,1", "回転操作無効,0", "再開位置＿横,120", "再開位置＿縦,340", "ボタン高さ,44", "ボタン高さ５,9")

        主画面.Show()
        Assert.True(主画面.ChkBeepSound.Checked)
        Assert.False(主画面.ChkCmSearch.Checked)
        Assert.True(主画面.ChkStandard.Checked)
        Assert.Equal(340, マウス.再開位置＿縦)
        Assert.Equal(9, マウス.ボタン高さ５)

        主画面.ChkBeepSound.Checked = False
        主画面.ChkDisableRotation.Checked = True
        マウス.再開位置＿横４ = 77
        主画面.Close()

        Dim 行() As String = System.IO.File.ReadAllLines(ファイル.格納先フルパス, System.Text.Encoding.GetEncoding("shift_jis"))
        ' Saving writes the four checkbox keys as 0 or 1, then the position and height fields with
        ' set one first; here beep went from 1 to 0 and rotation from 0 to 1.
        Assert.Equal({"ビープ音,0", "サイズ確認,0", "標準サイズ,1", "回転操作無効,1", "再開位置＿横,120", "再開位置＿縦,340", "ボタン高さ,44"}, 行.Take(7))
        Assert.Contains("再開位置＿横４,77", 行)
        ' ボタン高さ５ is saved last and keeps the 9 it was loaded with.
        Assert.Equal("ボタン高さ５,9", 行.Last())
    End Sub

    <Fact>
    Public Sub 試験ボタンは主画面を隠して試験画面を開き閉じると主画面を戻す()
        書く("ボタン高さ,52")
        主画面.Show()
        Dim 試験画面 As FrmTest = Global.ぐるぐるスキッパー.My.MyProject.Forms.FrmTest

        主画面.BtnTest.PerformClick()
        Assert.False(主画面.Visible)
        Assert.True(試験画面.Visible)
        Assert.True(試験画面.TopMost)
        ' The test screen shows ボタン高さ from the file, 52, as its label.
        Assert.Equal("52", 試験画面.LblTargetSize.Text)
        試験画面.Close()
        Assert.True(主画面.Visible)
        主画面.Close()
    End Sub

    <Fact>
    Public Sub 読み込みは未知のキーを無視し後の行が勝ち１以外は外す()
        主画面.ChkCmSearch.Checked = True
        主画面.ChkStandard.Checked = True
        書く("不明,1", "ビープ音,0", "ビープ音,1", "サイズ確認,true", "標準サイズ,", "再開位置＿縦２,5", "再開位置＿縦２,6")

        データロード()

        ' ビープ音 occurs twice, and the later 1 overrides 0; the unknown key 不明 is skipped without
        ' error.
        Assert.True(主画面.ChkBeepSound.Checked)
        ' Both boxes were checked beforehand; "true" and an empty value clear them, since only 1
        ' checks a box.
        Assert.False(主画面.ChkCmSearch.Checked)
        Assert.False(主画面.ChkStandard.Checked)
        Assert.Equal(6, マウス.再開位置＿縦２)
    End Sub

    <Fact>
    Public Sub 読み込みはファイルがなければ何も変えない()
        主画面.ChkBeepSound.Checked = True
        マウス.ボタン高さ３ = 31

        データロード()

        Assert.True(主画面.ChkBeepSound.Checked)
        Assert.Equal(31, マウス.ボタン高さ３)
    End Sub

    <Fact>
    Public Sub 数値でない値は前の行を反映したうえで例外となりファイルを閉じる()
        マウス.再開位置＿横３ = 0
        マウス.ボタン高さ３ = 0
        書く("再開位置＿横３,8", "ボタン高さ３,abc", "再開位置＿縦３,9")
        マウス.再開位置＿縦３ = 1

        Assert.Throws(Of FormatException)(Sub() データロード())

        ' The first line was applied before abc threw; the third line was never read, so 縦３ keeps
        ' 1.
        Assert.Equal(8, マウス.再開位置＿横３)
        Assert.Equal(1, マウス.再開位置＿縦３)
        ' Opening with FileShare.None succeeds only if the load closed the file despite the
        ' exception.
        System.IO.File.Open(ファイル.格納先フルパス, System.IO.FileMode.Open, System.IO.FileAccess.ReadWrite, System.IO.FileShare.None).Dispose()
    End Sub

End Class
