' セット物一覧 (Mrsセット物一覧) の MultiRow テンプレート
Public Class Template1
    Inherits GrapeCity.Win.MultiRow.Template
End Class
