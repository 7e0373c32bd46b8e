' Fills the address combo box with each distinct non-null location address in USEMain whose
' handler matches AgyInfo(3), in ascending order. It clears the list first, shows any error in a
' message box and always closes and disposes K9Connection.
Imports System.Data.OleDb

Partial Public Class UseForm
    Inherits System.Windows.Forms.Form

    Private Sub fillUseAddressList()
        Dim cmd As New OleDbCommand
        Dim RS As OleDbDataReader

        Try

            cboUseAddress.Items.Clear()

            Call connectToDB()

            cmd.Connection = K9Connection

            cmd.CommandText = "Select DISTINCT USE_LocAddress " & _
                              "FROM USEMain " & _
                              "WHERE (((USE_LocAddress) Is Not Null))" & _
                              "AND USE_Handler = ? " & _
                              "ORDER BY USE_LocAddress; "
            ' OleDb binds parameters by position, not by name, so this value fills the query's
            ' single placeholder.
            cmd.Parameters.AddWithValue("?", AgyInfo(3))

            RS = cmd.ExecuteReader
            While RS.Read
                Me.cboUseAddress.Items.Add(RS("USE_LocAddress"))
            End While

            RS.Close()
            K9Connection.Close()

            If cmd IsNot Nothing Then
                cmd.Dispose()
            End If

            If RS IsNot Nothing Then
                If Not RS.IsClosed Then
                    RS.Close()
                End If
            End If

        Catch excpt As Exception

            MessageBox.Show("CYDERIA 2006 has encountered an error!" & "-  " & excpt.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally

            ' This runs after success or failure, so a connection left open by a failed query
            ' still gets closed.
            If K9Connection IsNot Nothing Then

                If K9Connection.State = ConnectionState.Open Then
                    K9Connection.Close()
                End If

                K9Connection.Dispose()

            End If

        End Try

    End Sub

End Class
