Imports System.Data.SqlServerCe

''' <summary>
''' Shared helpers that Form1 calls unqualified.
''' </summary>
Module common

    ''' <summary>
    ''' The hidden connection string of the education-licence server. Its value is not part of this
    ''' source, so that server stays unreachable.
    ''' </summary>
    Public Const NETCON As String = ""

    ''' <summary>
    ''' Stands where the program reveals its hidden strings. This build holds no decoder, so every
    ''' hidden value comes back empty and the paths that need one fail as with an unreachable server.
    ''' </summary>
    Public Function Decrypt(ByVal cipherText As String) As String
        Return ""
    End Function

    ''' <summary>
    ''' The codes of every recipe, for the recalculation of all recipe costs. Sub-recipes come first.
    ''' </summary>
    Public Function get_affected_recs_all() As String()
        Dim codes As New List(Of String)
        Using con As New SqlCeConnection(System.Configuration.ConfigurationManager.ConnectionStrings("CONSTR").ConnectionString)
            con.Open()
            Dim com As New SqlCeCommand("select code from recipe order by issub desc", con)
            Dim rd As SqlCeDataReader = com.ExecuteReader()
            While rd.Read()
                codes.Add(rd.Item("code").ToString)
            End While
            rd.Close()
        End Using
        Return codes.ToArray()
    End Function

    ''' <summary>
    ''' Mono's grid raises no RowsAdded for the rows its BindingSource adds, keeps the position on the old
    ''' row after AddNew and shows a committed new row twice: the editors call this from the source's
    ''' ListChanged, so their own RowsAdded handler gives the new row its code.
    ''' </summary>
    Sub grid_row_added(ByVal grid As DataGridView, ByVal bs As BindingSource, ByVal e As System.ComponentModel.ListChangedEventArgs, ByVal rows_added As DataGridViewRowsAddedEventHandler)
        If e.ListChangedType <> System.ComponentModel.ListChangedType.ItemAdded Then Return
        If grid.Rows.Count > bs.Count Then
            bs.ResetBindings(False)
        Else
            rows_added(grid, New DataGridViewRowsAddedEventArgs(e.NewIndex, 1))
            bs.Position = e.NewIndex
        End If
    End Sub

End Module
