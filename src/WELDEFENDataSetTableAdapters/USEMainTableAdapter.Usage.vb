Namespace WELDEFENDataSetTableAdapters

    Partial Public Class USEMainTableAdapter

        ''' <summary>
        ''' Usage list filter (command 1: WHERE USE_Date = ? AND USE_Handler = ?).
        ''' </summary>
        Public Overloads Overridable Function FillByDateHandler(ByVal dataTable As WELDEFENDataSet.USEMainDataTable, ByVal USE_Date As Date, ByVal USE_Handler As String) As Integer
            ' The adapter's SelectCommand is repointed to prepared command 1 on every call, so the
            ' adapter always runs whichever filter was chosen last. The command object itself is
            ' reused, and its parameter values stay in place until the next call to this method
            ' overwrites them.
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            ' OLE DB binds ? placeholders by position, not by name, so index 0 must line up with
            ' the first placeholder. A Date is a value type and cannot be Nothing, so this slot
            ' needs no DBNull branch.
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(USE_Date, Date)
            ' A Nothing handler is sent as DBNull.Value, which reaches the database as NULL. Under
            ' an = comparison NULL matches no row, so passing Nothing gives an empty result rather
            ' than an unfiltered one.
            If (USE_Handler Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(USE_Handler, String)
            End If
            ' With ClearBeforeFill set to False, the results of several filters accumulate in one
            ' table. If the table defines a primary key, rows whose key is already present are
            ' refreshed instead of added twice.
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            ' Fill opens the shared connection if it is closed and closes it again afterwards. It
            ' returns the number of rows added or refreshed, so zero means no match; errors arrive
            ' as exceptions.
            Return Me.Adapter.Fill(dataTable)
        End Function

        ''' <summary>
        ''' Usage list filter (command 3: WHERE USE_Handler = ?).
        ''' </summary>
        Public Overloads Overridable Function FillByHandler(ByVal dataTable As WELDEFENDataSet.USEMainDataTable, ByVal USE_Handler As String) As Integer
            ' This command has a single placeholder, so the handler binds at index 0 here, not at
            ' index 1 as in FillByDateHandler.
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (USE_Handler Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(USE_Handler, String)
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        ''' <summary>
        ''' Usage list filter (command 6: WHERE USE_K9 = ?).
        ''' </summary>
        Public Overloads Overridable Function FillByK9(ByVal dataTable As WELDEFENDataSet.USEMainDataTable, ByVal USE_K9 As String) As Integer
            ' Same shape as FillByHandler but against command 6. A Nothing K9 value binds NULL.
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            If (USE_K9 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(USE_K9, String)
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        ''' <summary>
        ''' Usage list filter (command 11: WHERE Year(USE_Date) = ?).
        ''' </summary>
        Public Overloads Overridable Function FillBySelYear(ByVal dataTable As WELDEFENDataSet.USEMainDataTable, ByVal Param1 As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(11)
            ' The Decimal is passed straight through, so the CType is a no-op. A value type needs
            ' no DBNull branch.
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param1, Decimal)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        ''' <summary>
        ''' Usage list filter (command 12: WHERE USE_Date = ?).
        ''' </summary>
        Public Overloads Overridable Function FillByDate(ByVal dataTable As WELDEFENDataSet.USEMainDataTable, ByVal USE_Date As Date) As Integer
            ' The full Date value is bound, time of day included, so a Date that carries a time is
            ' sent with that time.
            Me.Adapter.SelectCommand = Me.CommandCollection(12)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(USE_Date, Date)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        ''' <summary>
        ''' Usage list filter (command 13: WHERE USE_Type = ? AND USE_Handler = ?).
        ''' </summary>
        Public Overloads Overridable Function FillByTypeHandler(ByVal dataTable As WELDEFENDataSet.USEMainDataTable, ByVal USE_Type As String, ByVal USE_Handler As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(13)
            ' Each string is null-checked on its own, so either one can go as NULL while the other
            ' carries a value. Index 0 is USE_Type and index 1 is USE_Handler, in argument order.
            If (USE_Type Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(USE_Type, String)
            End If
            If (USE_Handler Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(USE_Handler, String)
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        ''' <summary>
        ''' Usage list filter (command 15: WHERE USE_Type = ? AND Year(USE_Date) = ?).
        ''' </summary>
        Public Overloads Overridable Function FillByTypeYearAll(ByVal dataTable As WELDEFENDataSet.USEMainDataTable, ByVal USE_Type As String, ByVal Param2 As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(15)
            If (USE_Type Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(USE_Type, String)
            End If
            ' The Decimal is bound unconditionally at index 1, after the possibly-NULL type at
            ' index 0.
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param2, Decimal)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        ''' <summary>
        ''' Usage list filter (command 16: WHERE USE_Type = ?).
        ''' </summary>
        Public Overloads Overridable Function FillByType(ByVal dataTable As WELDEFENDataSet.USEMainDataTable, ByVal USE_Type As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(16)
            If (USE_Type Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(USE_Type, String)
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        ''' <summary>
        ''' Usage list filter (command 17: WHERE Month(USE_Date) = ? AND Year(USE_Date) = ? AND USE_Type = ?).
        ''' </summary>
        Public Overloads Overridable Function FillByTypeMonthlyAll(ByVal dataTable As WELDEFENDataSet.USEMainDataTable, ByVal Param1 As Decimal, ByVal Param2 As Decimal, ByVal USE_Type As String) As Integer
            ' Three placeholders are bound in argument order: Param1 at 0, Param2 at 1, USE_Type
            ' at 2. For example, (table, 3D, 5D, Nothing) sends 3, 5 and NULL.
            Me.Adapter.SelectCommand = Me.CommandCollection(17)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param1, Decimal)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param2, Decimal)
            If (USE_Type Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(USE_Type, String)
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

    End Class

End Namespace
