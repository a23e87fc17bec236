Imports System.Data
Imports Npgsql

Namespace Cylaza.Mediware.CAS.Domain

    ''' <summary>
    ''' Store-indent queries.
    ''' </summary>
    Public Class IndentBLL

        ''' <summary>
        ''' OU_CODE and OUC_DESC of the hospital's outlets that the user may use, by description. An
        ''' empty outletCode lists them all.
        ''' </summary>
        Public Function GetOutletList(ByVal hoCode As String, ByVal userCode As String, ByVal outletCode As String) As DataTable
            Return Database.Fill("SELECT o.ou_code AS ""OU_CODE"", o.ouc_desc AS ""OUC_DESC"" FROM outlet o" &
                " JOIN user_outlet u ON u.ou_code = o.ou_code" &
                " WHERE o.hoc_code = @hoCode AND u.user_code = @userCode AND (@outletCode = '' OR o.ou_code = @outletCode)" &
                " ORDER BY o.ouc_desc",
                New NpgsqlParameter("hoCode", hoCode), New NpgsqlParameter("userCode", userCode), New NpgsqlParameter("outletCode", outletCode))
        End Function

        ''' <summary>
        ''' Sl, Category, Alias, Item, Qty and Loose of the outlet's items (an empty outletCode sums
        ''' all outlets), by category and item. Item, alias and category match any part of the name,
        ''' ignoring case. Mode S lists items in stock, Z items with nil stock, A all.
        ''' </summary>
        Public Function AllItemStockList(ByVal outletCode As String, ByVal item As String, ByVal [alias] As String, ByVal category As String, ByVal mode As String) As DataTable
            Return Database.Fill("SELECT CAST(ROW_NUMBER() OVER (ORDER BY i.category, i.item_name, i.item_code) AS varchar) AS ""Sl""," &
                " i.category AS ""Category"", i.item_alias AS ""Alias"", i.item_name AS ""Item"", SUM(s.qty) AS ""Qty"", SUM(s.loose) AS ""Loose""" &
                " FROM stock s JOIN item i ON i.item_code = s.item_code" &
                " WHERE (@outletCode = '' OR s.ou_code = @outletCode)" &
                " AND strpos(lower(i.item_name), lower(@item)) > 0 AND strpos(lower(i.item_alias), lower(@alias)) > 0" &
                " AND strpos(lower(i.category), lower(@category)) > 0" &
                " GROUP BY i.item_code, i.category, i.item_name, i.item_alias" &
                " HAVING @mode = 'A' OR (@mode = 'S' AND SUM(s.qty) + SUM(s.loose) > 0) OR (@mode = 'Z' AND SUM(s.qty) + SUM(s.loose) = 0)" &
                " ORDER BY i.category, i.item_name, i.item_code",
                New NpgsqlParameter("outletCode", outletCode), New NpgsqlParameter("item", item), New NpgsqlParameter("alias", [alias]),
                New NpgsqlParameter("category", category), New NpgsqlParameter("mode", mode))
        End Function

    End Class

End Namespace
