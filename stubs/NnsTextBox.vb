' 代替: 外部ライブラリ NnsTextBox (入力チェック付きテキストボックス NnsTextBox) の入手できないコントロールの代わり。
' デザイナが設定する Nns プロパティと列挙型を持ち、その値どおりに入力を規制する。
Namespace NnsTextBox
    Public Class NnsTextBox
        Inherits TextBox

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

        Protected Overrides Sub OnEnter(e As EventArgs)
            MyBase.OnEnter(e)
            If NnsSelAll Then SelectAll()
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If NnsNextFocus AndAlso e.KeyCode = Keys.Enter Then
                e.SuppressKeyPress = True
                FindForm().SelectNextControl(Me, True, True, True, True)
            End If
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            If NnsOnlyChar <> "" AndAlso Not Char.IsControl(e.KeyChar) AndAlso NnsOnlyChar.IndexOf(e.KeyChar) < 0 Then e.Handled = True
            MyBase.OnKeyPress(e)
        End Sub

        Protected Overrides Sub OnValidating(e As System.ComponentModel.CancelEventArgs)
            If NnsExitCheck AndAlso Not CheckEntry() Then
                MessageBox.Show(NnsMsg)
                e.Cancel = True
            End If
            MyBase.OnValidating(e)
        End Sub

        ' 入力が規則どおりなら NnsFormat で表示を整えて True を返す
        Private Function CheckEntry() As Boolean
            If Text.Trim() = "" OrElse Text = NnsDefault Then
                Text = NnsDefault
                Return True
            End If
            If NnsFormat = "0000/00/00" OrElse NnsMaxValue > 0 Then
                ' 書式が表示する区切り文字を除いて数値として読む
                Dim digits = Text.Trim()
                For Each separator In NnsFormat.Replace("#", "").Replace("0", "").Replace(".", "")
                    digits = digits.Replace(separator, "")
                Next
                Dim value As Decimal
                If Not Decimal.TryParse(digits, NumberStyles.AllowLeadingSign Or NumberStyles.AllowDecimalPoint, CultureInfo.InvariantCulture, value) Then Return False
                If NnsFormat = "0000/00/00" Then
                    If Not Date.TryParseExact(digits, "yyyyMMdd", CultureInfo.InvariantCulture, DateTimeStyles.None, Nothing) Then Return False
                ElseIf value < NnsMinValue OrElse value > NnsMaxValue OrElse Decimal.Round(value, NnsDecimal) <> value Then
                    Return False
                End If
                If NnsFormat <> "" Then Text = value.ToString(NnsFormat, CultureInfo.InvariantCulture)
                Return True
            End If
            ' 文字列は全角を 2 バイトと数える
            Return Text.Sum(Function(c) If(AscW(c) < &H80 OrElse (AscW(c) >= &HFF61 AndAlso AscW(c) <= &HFF9F), 1, 2)) <= NnsMaxByte
        End Function
    End Class
End Namespace
