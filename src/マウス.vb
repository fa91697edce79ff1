''' <summary>
''' Holds five sets of resume position and button height as shared fields, where set one has no
''' suffix and sets two to five are suffixed; the data file is keyed by these field names, and POINT
''' carries a screen point for WindowFromPoint.
''' </summary>
Public Module マウス

    ''' <summary>
    ''' 画面上の座標。WindowFromPoint に値渡しされるため、Win32 の POINT と同じく X, Y の順に並べる
    ''' </summary>
    Public Structure POINT
        Public X As Integer
        Public Y As Integer
    End Structure

    ' 再開位置とボタン高さ。１組目は添字なし、２組目以降は２～５
    Public 再開位置＿横 As Integer
    Public 再開位置＿縦 As Integer
    Public ボタン高さ As Integer

    Public 再開位置＿横２ As Integer
    Public 再開位置＿縦２ As Integer
    Public ボタン高さ２ As Integer

    Public 再開位置＿横３ As Integer
    Public 再開位置＿縦３ As Integer
    Public ボタン高さ３ As Integer

    Public 再開位置＿横４ As Integer
    Public 再開位置＿縦４ As Integer
    Public ボタン高さ４ As Integer

    Public 再開位置＿横５ As Integer
    Public 再開位置＿縦５ As Integer
    Public ボタン高さ５ As Integer

End Module
