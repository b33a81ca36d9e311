Imports System.Data.SqlClient
Public Class DataUtility
    ''' <summary>
    ''' Sends the whole ID string as one VarChar parameter of up to 10000 characters, so the stored
    ''' procedure, not this code, decides how the IDs are split and matched.
    ''' </summary>
    Public Function GetFIsByFI_IDs(ByVal FI_IDs As String) As DataTable
        Dim sqlConn As New SqlConnection
        sqlConn.ConnectionString = My.Settings.WICConnectionString
        Dim sqlCmd As SqlCommand = sqlConn.CreateCommand
        sqlCmd.CommandType = CommandType.StoredProcedure
        sqlCmd.CommandText = "dbo.usp_GetFIsByIDs"
        sqlCmd.Parameters.Add(New SqlParameter("@FI_Ids", SqlDbType.VarChar, 10000))
        sqlCmd.Parameters("@FI_Ids").Value = FI_IDs
        Dim fis As New DataTable

        Try
            sqlConn.Open()
            ' Load reads every row from the reader before returning, so the filled table stays
            ' usable after the connection is closed in Finally.
            fis.Load(sqlCmd.ExecuteReader())
        Finally
            sqlConn.Close()
        End Try

        Return fis
    End Function

    ''' <summary>
    ''' A Byte maps directly to TinyInt, so the count sent is always in the range 0 to 255.
    ''' </summary>
    Public Sub UpdateFINumbersIssued(ByVal clinicId As Guid, ByVal numberFIsIssued As Byte)
        Dim connection As New SqlConnection(My.Settings.WICConnectionString)
        Dim command As SqlCommand = connection.CreateCommand
        Try
            command.CommandType = CommandType.StoredProcedure
            command.CommandText = "usp_UpdateNumberOfFIsIssued"
            With command
                .Parameters.Add(New SqlParameter("@clnId", SqlDbType.UniqueIdentifier, 1000))
                .Parameters.Add(New SqlParameter("@NumFIsIssued", SqlDbType.TinyInt))


                .Parameters("@clnId").Value = clinicId
                .Parameters("@NumFIsIssued").Value = numberFIsIssued

                ' Opening inside Try means Finally runs even when Open fails.
                connection.Open()
                .ExecuteNonQuery()
            End With

        Finally
            connection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Runs the caller's SQL text as one batch inside a transaction, so all of its statements
    ''' commit together or none do.
    ''' </summary>
    Public Sub MergeBenefitFamilyData(ByVal sql As String)

        Dim conn = New SqlConnection(My.Settings.WICConnectionString)
        conn.Open()
        Dim cmd As SqlCommand = conn.CreateCommand()
        ' The transaction is bound to this connection and must be attached to the command before
        ' execution, as done below.
        Dim trxn = conn.BeginTransaction()

        Try

            cmd.Connection = conn
            cmd.Transaction = trxn

            cmd.CommandType = CommandType.Text
            cmd.CommandText = sql

            cmd.ExecuteNonQuery()

            trxn.Commit()

        Catch ex As Exception
            ' If Rollback itself fails, that rollback exception is rethrown in place of the
            ' original one.
            Try
                trxn.Rollback()
            Catch ex2 As Exception
                Throw
            End Try

            ' A bare Throw rethrows the original exception with its stack trace intact.
            Throw

        Finally
            ' The state check avoids closing a connection that is already closed.
            If conn IsNot Nothing AndAlso conn.State = ConnectionState.Open Then conn.Close()
        End Try

    End Sub

    Public Function SaveClinicRoster(ByVal type As String, ByVal count As Integer, ByVal clinicId As Guid, ByVal stfpId As Guid) As Integer
        Dim rosterCount As Integer = 0
        Dim connection As New SqlConnection(My.Settings.WICConnectionString)

        Try
            ' The procedure returns the count of number of rows inserted
            Using command As SqlCommand = connection.CreateCommand
                command.CommandType = CommandType.StoredProcedure
                command.CommandText = "usp_SaveForwardFacingIDForClinicRoster"
                With command
                    .Parameters.Add(New SqlParameter("@name", SqlDbType.VarChar))
                    .Parameters("@name").Value = type

                    .Parameters.Add(New SqlParameter("@count", SqlDbType.Int))
                    .Parameters("@count").Value = count

                    .Parameters.Add(New SqlParameter("@clinicId", SqlDbType.UniqueIdentifier))
                    .Parameters("@clinicId").Value = clinicId

                    .Parameters.Add(New SqlParameter("@stfpId", SqlDbType.UniqueIdentifier))
                    .Parameters("@stfpId").Value = stfpId

                    ' The procedure's RETURN value is captured through a parameter marked as
                    ' ReturnValue.
                    .Parameters.Add(New SqlParameter("@RETURN_VALUE", SqlDbType.Int))
                    .Parameters("@RETURN_VALUE").Direction = Data.ParameterDirection.ReturnValue

                    connection.Open()
                    .ExecuteNonQuery()
                    ' The return parameter is only filled once the call completes, so it is read
                    ' after ExecuteNonQuery.
                    rosterCount = Convert.ToInt32(.Parameters("@RETURN_VALUE").Value)
                End With
            End Using

        Finally
            ' Open may not have been reached when an earlier step throws, so Close is guarded by
            ' the connection state.
            If connection IsNot Nothing AndAlso connection.State = Data.ConnectionState.Open Then connection.Close()
        End Try

        Return rosterCount

    End Function

End Class
