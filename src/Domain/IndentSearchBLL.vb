Imports System.Configuration
Imports System.Data
Imports Npgsql

Namespace Cylaza.Sysatro.CAS.Domain

    ''' <summary>
    ''' Reads indent data from PostgreSQL through the CASConnection connection string.
    ''' </summary>
    Public Class IndentSearchBLL

        ' The items of one indent, found by the indent's serial number, with the columns that
        ' the Indent Wise Search page binds.
        Public Function INTwiseSearch2(ByVal slno As String) As DataTable
            Dim dt As New DataTable()
            Using con As New NpgsqlConnection(ConfigurationManager.ConnectionStrings("CASConnection").ConnectionString)
                ' Quoted aliases keep the mixed-case column names the page binds. The server casts
                ' the serial number, so text such as "abc" fails with an integer syntax error.
                ' Rows come back in indent line order.
                Dim cmd As New NpgsqlCommand("SELECT ITC.ITC_DESC AS ""ITC_DESC"", INN.INN_QTY AS ""INN_QTY"", INN.INN_RATE AS ""INN_RATE"", " &
                                             "INN.INN_PONO AS ""po"", INN.QU_NO AS ""QU_NO"" " &
                                             "FROM INDENT_ITEM INN INNER JOIN ITEM_MASTER ITC ON ITC.ITC_CODE = INN.INN_ITC_CODE " &
                                             "WHERE INN.INN_SLNO = CAST(@slno AS integer) ORDER BY INN.INN_LINE", con)
                ' The serial number is sent as a text parameter and converted only by the SQL
                ' cast.
                cmd.Parameters.AddWithValue("slno", slno)
                Dim da As New NpgsqlDataAdapter(cmd)
                ' Fill opens the closed connection itself, and the Using block disposes it
                ' afterwards.
                da.Fill(dt)
            End Using
            ' An unknown serial number gives an empty table that still has the five columns.
            Return dt
        End Function

    End Class

End Namespace
