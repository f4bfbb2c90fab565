Imports System.Text
Imports MicroFour.StrataFrame.Business

Partial Public Class SuperBaseBO

#Region "Handlers"

    'Adds Handlers
    Private Sub AddHandlers()
        ' Every constructor calls this, including the deserializing one, so each instance gets
        ' both handlers.
        AddHandler CheckRulesOnCurrentRow, AddressOf SuperBaseBO_CheckRulesOnCurrentRow
        AddHandler SetDefaultValues, AddressOf SuperBaseBO_SetDefaultValues
    End Sub

#End Region

    'The SuperBaseBO filling method.
    Public Overloads Sub FillByPrimaryKey(ByVal primaryKey As Integer)

        Dim sSql As StringBuilder = New StringBuilder(255)
        With sSql
            .AppendLine("Select *")
            'we add a special field here to prove that any special field the subclass may want is not hosed if we don't correctly trap calls to fill
            .AppendLine("  ,-444 As SpecialField")
            ' AppendFormat adds no line break, so CrLf keeps the Where clause off the From line.
            .AppendFormat("From {0}", TableName).Append(ControlChars.CrLf)
            .AppendFormat("Where {0} = @primaryKey", PrimaryKeyField)
        End With

        Using cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand

            cmd.CommandText = sSql.ToString()
            ' The name must match the @primaryKey placeholder; only the key value is a parameter.
            cmd.Parameters.AddWithValue("@primaryKey", primaryKey).SqlDbType = SqlDbType.Int

            'call the base class fill method which will fill the object.
            FillDataTable(cmd)

        End Using

    End Sub

    Private Sub SuperBaseBO_CheckRulesOnCurrentRow(ByVal e As MicroFour.StrataFrame.Business.CheckRulesEventArgs)
        'Do nothing, this is just a demo.
    End Sub

    Private Sub SuperBaseBO_SetDefaultValues()
        'Do nothing.  This is just a demo.
    End Sub
End Class
