''' <summary>
''' Saves and restores the app's settings as a comma-separated "key,value" text file under the
''' machine-wide application data folder. データセーブ writes four check box states from FrmMain and five
''' sets of resume-position and button-height values from マウス. データロード reads the same keys back into
''' those controls and fields. The key strings and the Shift_JIS encoding must match between the two
''' routines, or loaded lines simply won't be recognised.
''' </summary>
Public Module ファイル
    Private Const アプリケーション名 As String = "ぐるぐるスキッパー"
    Private Const データファイル名 As String = "ぐるぐるスキッパー.txt"
    Public 格納先ディレクトリ As String = System.Environment.GetFolderPath(System.Environment.SpecialFolder.CommonApplicationData) & "\VELDEVIA\" & アプリケーション名
    ''' <summary>
    ''' Built once when the module initialises, so assigning 格納先ディレクトリ later does not change this
    ''' path.
    ''' </summary>
    Public 格納先フルパス As String = 格納先ディレクトリ & "\" & データファイル名


    Public Sub データセーブ()
        If System.IO.Directory.Exists(格納先ディレクトリ) = False Then
            System.IO.Directory.CreateDirectory(格納先ディレクトリ)
            ' Re-checking after creation makes the save skip writing silently if the folder still
            ' isn't there.
            If System.IO.Directory.Exists(格納先ディレクトリ) = False Then
                Exit Sub
            End If
        End If
        ' Append is False, so each save replaces the whole file; the reader must use the same
        ' Shift_JIS encoding for the Japanese keys to compare equal.
        Dim sw As New System.IO.StreamWriter(格納先フルパス, False, System.Text.Encoding.GetEncoding("shift_jis"))

        ' Each check box is stored as "1" or "0"; on load anything other than "1" unchecks it.
        If FrmMain.ChkBeepSound.Checked Then
            sw.WriteLine("ビープ音" & "," & "1")
        Else
            sw.WriteLine("ビープ音" & "," & "0")
        End If

        If FrmMain.ChkCmSearch.Checked Then
            sw.WriteLine("サイズ確認" & "," & "1")
        Else
            sw.WriteLine("サイズ確認" & "," & "0")
        End If

        If FrmMain.ChkStandard.Checked Then
            sw.WriteLine("標準サイズ" & "," & "1")
        Else
            sw.WriteLine("標準サイズ" & "," & "0")
        End If

        If FrmMain.ChkDisableRotation.Checked Then
            sw.WriteLine("回転操作無効" & "," & "1")
        Else
            sw.WriteLine("回転操作無効" & "," & "0")
        End If


        ' These values are read back with Integer.Parse, so each must serialise as a plain integer
        ' string or the load will throw on that line.
        sw.WriteLine("再開位置＿横," & マウス.再開位置＿横.ToString)
        sw.WriteLine("再開位置＿縦," & マウス.再開位置＿縦.ToString)
        sw.WriteLine("ボタン高さ," & マウス.ボタン高さ.ToString)

        sw.WriteLine("再開位置＿横２," & マウス.再開位置＿横２.ToString)
        sw.WriteLine("再開位置＿縦２," & マウス.再開位置＿縦２.ToString)
        sw.WriteLine("ボタン高さ２," & マウス.ボタン高さ２.ToString)

        sw.WriteLine("再開位置＿横３," & マウス.再開位置＿横３.ToString)
        sw.WriteLine("再開位置＿縦３," & マウス.再開位置＿縦３.ToString)
        sw.WriteLine("ボタン高さ３," & マウス.ボタン高さ３.ToString)

        sw.WriteLine("再開位置＿横４," & マウス.再開位置＿横４.ToString)
        sw.WriteLine("再開位置＿縦４," & マウス.再開位置＿縦４.ToString)
        sw.WriteLine("ボタン高さ４," & マウス.ボタン高さ４.ToString)

        sw.WriteLine("再開位置＿横５," & マウス.再開位置＿横５.ToString)
        sw.WriteLine("再開位置＿縦５," & マウス.再開位置＿縦５.ToString)
        sw.WriteLine("ボタン高さ５," & マウス.ボタン高さ５.ToString)

        ' Closing flushes the buffered lines; nothing reaches the file reliably until this runs.
        sw.Close()

    End Sub

    ''' <summary>
    ''' If the file is absent, nothing is touched and the controls and fields keep their current
    ''' values.
    ''' </summary>
    Public Sub データロード()
        If System.IO.File.Exists(格納先フルパス) Then
            Dim sr As New System.IO.StreamReader(格納先フルパス, System.Text.Encoding.GetEncoding("shift_jis"))

            Try
                ' Peek returns -1 at end of stream, which ends the loop.
                Do While (sr.Peek() >= 0)
                    Dim data_line As String = sr.ReadLine()
                    ' Blank lines are skipped before splitting.
                    If data_line <> "" Then
                        ' For example, "ボタン高さ,42" gives cols(0) = "ボタン高さ" and cols(1) = "42".
                        ' Every key is tested independently, so unknown keys are ignored and a
                        ' repeated key keeps its last value.
                        Dim cols() As String = data_line.Split(","c)
                        If cols(0) = "ビープ音" Then
                            If cols(1) = "1" Then
                                FrmMain.ChkBeepSound.Checked = True
                            Else
                                FrmMain.ChkBeepSound.Checked = False
                            End If
                        End If
                        If (cols(0) = "サイズ確認") Then
                            If cols(1) = "1" Then
                                FrmMain.ChkCmSearch.Checked = True
                            Else
                                FrmMain.ChkCmSearch.Checked = False
                            End If
                        End If
                        If (cols(0) = "標準サイズ") Then
                            If cols(1) = "1" Then
                                FrmMain.ChkStandard.Checked = True
                            Else
                                FrmMain.ChkStandard.Checked = False
                            End If
                        End If
                        If (cols(0) = "回転操作無効") Then
                            If cols(1) = "1" Then
                                FrmMain.ChkDisableRotation.Checked = True
                            Else
                                FrmMain.ChkDisableRotation.Checked = False
                            End If
                        End If


                        ' A value that fails Integer.Parse throws out of the loop; settings from
                        ' earlier lines stay applied and later lines are not read.
                        If cols(0) = "再開位置＿横" Then マウス.再開位置＿横 = Integer.Parse(cols(1))
                        If cols(0) = "再開位置＿縦" Then マウス.再開位置＿縦 = Integer.Parse(cols(1))
                        If cols(0) = "ボタン高さ" Then
                            マウス.ボタン高さ = Integer.Parse(cols(1))
                            ' Only the first button height is also mirrored into the label on
                            ' FrmTest.
                            FrmTest.LblTargetSize.Text = マウス.ボタン高さ.ToString
                        End If

                        If cols(0) = "再開位置＿横２" Then マウス.再開位置＿横２ = Integer.Parse(cols(1))
                        If cols(0) = "再開位置＿縦２" Then マウス.再開位置＿縦２ = Integer.Parse(cols(1))
                        If cols(0) = "ボタン高さ２" Then
                            マウス.ボタン高さ２ = Integer.Parse(cols(1))
                        End If

                        If cols(0) = "再開位置＿横３" Then マウス.再開位置＿横３ = Integer.Parse(cols(1))
                        If cols(0) = "再開位置＿縦３" Then マウス.再開位置＿縦３ = Integer.Parse(cols(1))
                        If cols(0) = "ボタン高さ３" Then
                            マウス.ボタン高さ３ = Integer.Parse(cols(1))
                        End If

                        If cols(0) = "再開位置＿横４" Then マウス.再開位置＿横４ = Integer.Parse(cols(1))
                        If cols(0) = "再開位置＿縦４" Then マウス.再開位置＿縦４ = Integer.Parse(cols(1))
                        If cols(0) = "ボタン高さ４" Then
                            マウス.ボタン高さ４ = Integer.Parse(cols(1))
                        End If

                        If cols(0) = "再開位置＿横５" Then マウス.再開位置＿横５ = Integer.Parse(cols(1))
                        If cols(0) = "再開位置＿縦５" Then マウス.再開位置＿縦５ = Integer.Parse(cols(1))
                        If cols(0) = "ボタン高さ５" Then
                            マウス.ボタン高さ５ = Integer.Parse(cols(1))
                        End If

                    End If
                Loop
            Finally
                ' Runs even when parsing throws, so the file handle is released before the
                ' exception leaves the method.
                sr.Close()
            End Try
        End If
    End Sub


End Module
