' Stands in for the shop's billing service, which CommanderPro asks whether the full version has been paid.
' It always answers unpaid, so the evaluation version and its limits stay in force.
Public Module Facturation

    Public Function CommandePayee() As Boolean
        Return False
    End Function

End Module
