Public Module ウィンドウ

    ''' <summary>
    ''' ユーザー ウィンドウまたはシステム ウィンドウに対応するウィンドウのハンドルを取得します
    ''' </summary>
    ''' <param name="Point">座標</param>
    ''' <returns>ウィンドウハンドル</returns>
    ''' <remarks>ウィンドウでない場合は０が返る</remarks>
    <System.Runtime.InteropServices.DllImport("user32.dll", SetLastError:=True)>
    Public Function WindowFromPoint(ByVal Point As マウス.POINT) As IntPtr
    End Function

    ''' <summary>
    ''' ウィンドウ取得
    ''' </summary>
    Public Class WindowUtil
        ''' <summary>
        ''' 指定されたウィンドウの寸法を取得する
        ''' </summary>
        ''' <param name="hwnd">ウィンドウハンドル</param>
        ''' <param name="lpRect"><see cref="RECT"/>構造体としてのウィンドウの寸法を受け取る</param>
        ''' <returns>関数が成功した場合は非ゼロを返す</returns>
        <System.Runtime.InteropServices.DllImport("user32.dll", SetLastError:=True)>
        Public Shared Function GetWindowRect(ByVal hwnd As IntPtr, ByRef lpRect As RECT) As Boolean
        End Function

    End Class

    ''' <summary>
    ''' Fields must stay in the order Left, Top, Right, Bottom, because GetWindowRect fills them by
    ''' position. Right and Bottom are coordinates, not sizes: Left 100 and Right 460 give a width
    ''' of 360.
    ''' </summary>
    Public Structure RECT
        Public Left As Integer
        Public Top As Integer
        Public Right As Integer
        Public Bottom As Integer
    End Structure

End Module
