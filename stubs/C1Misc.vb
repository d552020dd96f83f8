' Stand-ins (not the original libraries) for three parts that only the designers create and
' nothing calls: the sparkline of F_AD_Conv (an empty control), the expression editor
' collections of F_ and the Excel book of F_Login (components holding nothing).
Imports System.ComponentModel

Namespace C1.Win.Sparkline

    Public Class C1Sparkline
        Inherits Control
    End Class

End Namespace

Namespace C1.Win.ExpressionEditor

    Public Class ExpressionEditorCollection
        Inherits Component
        Public Property DataMember As String
    End Class

End Namespace

Namespace C1.C1Excel

    Public Class C1XLBook
        Inherits Component
    End Class

End Namespace
