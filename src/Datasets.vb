' The typed datasets that frmReview's report viewers are bound to. Every print replaces the
' report's data with its own DataTable, so each holds only the one table its BindingSource names.

Public Class dsTakbulim
    Inherits DataSet
    Public Sub New()
        Tables.Add("dtTakbulim")
    End Sub
End Class

Public Class dsKartisDayar
    Inherits DataSet
    Public Sub New()
        Tables.Add("dtKartisDayar")
    End Sub
End Class

Public Class dsDayarim
    Inherits DataSet
    Public Sub New()
        Tables.Add("dtDayarim")
    End Sub
End Class

Public Class dsLetter
    Inherits DataSet
    Public Sub New()
        Tables.Add("dtLetter")
    End Sub
End Class

Public Class dsAsefa
    Inherits DataSet
    Public Sub New()
        Tables.Add("dtData")
    End Sub
End Class

Public Class dsHotzaot
    Inherits DataSet
    Public Sub New()
        Tables.Add("dtHotzaot")
    End Sub
End Class

Public Class dsMaazan
    Inherits DataSet
    Public Sub New()
        Tables.Add("dtMaazan")
    End Sub
End Class

Public Class dsGviya
    Inherits DataSet
    Public Sub New()
        Tables.Add("dtGviya")
    End Sub
End Class

Public Class dsBank
    Inherits DataSet
    Public Sub New()
        Tables.Add("dtBank")
    End Sub
End Class
