Imports System.Data

Namespace Cylaza.Mediware.CAS.Domain

    ''' <summary>
    ''' Insurance and hospital queries.
    ''' </summary>
    Public Class InsuranceBLL

        ''' <summary>
        ''' hoc_name, Address and hoc_phone of the hospital; no rows when there is none.
        ''' </summary>
        Public Function GetHospitalDetails() As DataTable
            Return Database.Fill("SELECT hoc_name, address AS ""Address"", hoc_phone FROM hospital ORDER BY hoc_code")
        End Function

    End Class

End Namespace
