' 代替: 外部ライブラリ cntFkeyPanel (ファンクションキーパネル cntFkeyPanel) の入手できないコントロールの代わり。
' デザイナが設定するのは継承したメンバだけなので、中身のない UserControl とする。
Namespace cntFkeyPanel
    Public Class cntFkeyPanel
        Inherits System.Windows.Forms.UserControl
    End Class
End Namespace
