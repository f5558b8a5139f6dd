' 代替: 外部ライブラリ cntHaedPanel (ヘッダパネル cntHeadPanel) の入手できないコントロールの代わり。
' デザイナが設定するのは継承したメンバだけなので、中身のない UserControl とする。
Namespace cntHaedPanel
    Public Class cntHeadPanel
        Inherits System.Windows.Forms.UserControl
    End Class
End Namespace
