' The tests share FrmMain's default instance, ファイル's paths and the X server: one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Module ウィンドウ's look-ups, answered by stubs/libuser32.so from the X server.
Public Class ウィンドウTests

    <Fact>
    Public Sub 点の下の窓とその範囲を返し窓のない点では０を返す()
        Using 窓 As New Form With {.FormBorderStyle = FormBorderStyle.None, .StartPosition = FormStartPosition.Manual, .Left = 100, .Top = 120, .Width = 300, .Height = 200}
            窓.Show()
            Application.DoEvents()

            Assert.Equal(窓.Handle, WindowFromPoint(New マウス.POINT With {.X = 150, .Y = 170}))

            Dim 範囲 As RECT
            Assert.True(WindowUtil.GetWindowRect(窓.Handle, 範囲))
            Assert.Equal({100, 120, 300, 200}, {範囲.Left, 範囲.Top, 範囲.Right - 範囲.Left, 範囲.Bottom - 範囲.Top})

            Assert.Equal(IntPtr.Zero, WindowFromPoint(New マウス.POINT With {.X = 600, .Y = 450}))
        End Using
    End Sub

End Class
