Imports System.Text

Partial Public Class ShadowsCustomersBO

    'Shadows hides every FillByPrimaryKey of the base classes; it runs only through a
    'ShadowsCustomersBO variable.
    Public Shadows Sub FillByPrimaryKey(ByVal primaryKey As Integer)

        Dim sSql As StringBuilder = New StringBuilder(255)
        With sSql
            .AppendLine("Select *")
            ' Same query as the CustomersBO fill except this constant, so a row filled here has
            ' SpecialField 555, the value the lnkFillByShadows test expects.
            .AppendLine("  ,555 As SpecialField")
            .AppendFormat("From {0}", TableName).Append(ControlChars.CrLf)
            .AppendFormat("Where {0} = @primaryKey", PrimaryKeyField)
        End With

        ' The command is built without a connection and handed whole to FillDataTable.
        Using cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand
            cmd.CommandText = sSql.ToString()
            cmd.Parameters.AddWithValue("@primaryKey", primaryKey).SqlDbType = SqlDbType.Int
            FillDataTable(cmd)
        End Using

    End Sub

End Class
