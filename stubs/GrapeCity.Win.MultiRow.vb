' 代替: 外部ライブラリ GrapeCity.Win.MultiRow (GcMultiRow と Template) の入手できないコントロールの代わり。
' デザイナが設定するプロパティを保持するだけで、行は描画しない。
Namespace GrapeCity.Win.MultiRow
    Public Class Template
    End Class

    Public Class GcMultiRow
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize

        Public Property AllowUserToAddRows As Boolean
        Public Property AllowUserToDeleteRows As Boolean
        Public Property AllowUserToResize As Boolean
        Public Property AllowUserToZoom As Boolean
        Public Property MultiSelect As Boolean
        Public Property ScrollBars As System.Windows.Forms.ScrollBars
        ''' <summary>
        ''' The stub only stores the template, while the real GcMultiRow lays out its cells from it,
        ''' so tests can check the template's type but not its rows or cells.
        ''' </summary>
        Public Property Template As Template

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
