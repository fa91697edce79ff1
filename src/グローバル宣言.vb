''' <summary>
''' Shared integer constants: pixel sizes and margins, a step of 1, two mode values 0 and 1, and
''' minimum command counts of 16 and 8.
''' </summary>
Module グローバル宣言
    Public Const 調査ステップ As Integer = 1
    Public Const 調査サイズ As Integer = 48 '調査ピクセルサイズ
    Public Const 誤差サイズ As Integer = 3
    Public Const 最低サイズ As Integer = 16

    Public Const 指定監視 As Integer = 0
    Public Const 広告監視 As Integer = 1

    Public Const 標準ボタンサイズ As Integer = 38

    Public Const 中止マージン As Integer = 36 '欲しい空白サイズ
    Public Const 無視マージン As Integer = 2

    Public Const 指定＿最低コマンド回数 As Integer = 16
    Public Const 再開＿最低コマンド回数 As Integer = 8

End Module
