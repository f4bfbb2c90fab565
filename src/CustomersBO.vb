Imports System.Text

Partial Public Class CustomersBO

    ''' <summary>
    ''' Used as the From target of the fill below, so its query reads From Customers.
    ''' </summary>
    Public Overrides ReadOnly Property TableName() As String
        Get
            Return "Customers"
        End Get
    End Property

    Public Overrides ReadOnly Property PrimaryKeyField() As String
        Get
            Return "cust_pk"
        End Get
    End Property

    Public ReadOnly Property cust_LastName() As String
        Get
            ' CStr throws on DBNull, so the row needs a non-null last name.
            Return CStr(CurrentRow.Item("cust_LastName"))
        End Get
    End Property

    Public ReadOnly Property cust_FirstName() As String
        Get
            Return CStr(CurrentRow.Item("cust_FirstName"))
        End Get
    End Property

    'Zero when the fill that loaded the row selected no SpecialField.
    Public ReadOnly Property SpecialField() As Integer
        Get
            ' Checks the loaded table, not the row, so after a fill whose Select has no
            ' SpecialField column the value is 0 rather than an exception.
            If Not CurrentDataTable.Columns.Contains("SpecialField") Then Return 0
            Return CInt(CurrentRow.Item("SpecialField"))
        End Get
    End Property

    'The CustomersBO filling method.
    Public Overloads Sub FillByPrimaryKey(ByVal primaryKey As Integer)

        Dim sSql As StringBuilder = New StringBuilder(255)
        With sSql
            .AppendLine("Select *")
            .AppendLine("  ,333 As SpecialField")
            ' AppendFormat adds no line end, so the CrLf keeps Where off the From line; the text
            ' becomes Select *, ,333 As SpecialField, From Customers, Where cust_pk = @primaryKey,
            ' one per line.
            .AppendFormat("From {0}", TableName).Append(ControlChars.CrLf)
            .AppendFormat("Where {0} = @primaryKey", PrimaryKeyField)
        End With

        Using cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand
            cmd.CommandText = sSql.ToString()
            cmd.Parameters.AddWithValue("@primaryKey", primaryKey).SqlDbType = SqlDbType.Int
            FillDataTable(cmd)
        End Using

    End Sub

End Class
