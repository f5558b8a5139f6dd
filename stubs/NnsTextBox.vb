' 代替: 外部ライブラリ NnsTextBox (入力チェック付きテキストボックス NnsTextBox) の入手できないコントロールの代わり。
' デザイナが設定する Nns プロパティと列挙型だけを持つ。
Namespace NnsTextBox
    Public Class NnsTextBox
        Inherits System.Windows.Forms.TextBox

        Public Enum CHAR_MODE
            All
            Hiragana
            NO_CHAR
            NO_IME
            NnsCorrect
            isOther
            カナ英数
            全角ひらがな
            全角禁止
            数字のみ
            確定
            英数字のみ
        End Enum

        Public Enum USE_MODE
            F_Any
            F_Date
            F_Integer
            KANA
            MODE_0
            MODE_1
            MODE_2
            NORMAL_MODE
            NUMBER_MODE
            NnsDate
            NnsNumeric
            NnsZenkaku
            TENKEY
            ZENKAKU
            isZero
            カナ
            入力0から
            入力専用
            全て
            半角のみ
            半角数字
            半角英数
            数値
            文字
            文字列
            通常
        End Enum

        Public Property NnsCharMode As CHAR_MODE
        Public Property NnsDecimal As Integer
        Public Property NnsDefault As String = ""
        Public Property NnsErrValue As Boolean
        Public Property NnsExitCheck As Boolean
        Public Property NnsFormat As String = ""
        Public Property NnsMaxByte As Short
        Public Property NnsMaxValue As Decimal
        Public Property NnsMinValue As Decimal
        Public Property NnsMode As USE_MODE
        Public Property NnsMsg As String = ""
        Public Property NnsNextFocus As Boolean
        Public Property NnsOnlyChar As String = ""
        Public Property NnsSelAll As Boolean
        Public Property Nnsﾏｲﾅｽ As Boolean
    End Class
End Namespace
