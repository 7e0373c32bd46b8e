Option Strict Off
Option Explicit On

Partial Public Class WELDEFENDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class handlerinfoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHandler_WstateNull() As Boolean
            Return Me.IsNull(Me.tablehandlerinfo.Handler_WstateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHandler_WstateNull()
            Me(Me.tablehandlerinfo.Handler_WstateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHandler_EmergContactNull() As Boolean
            Return Me.IsNull(Me.tablehandlerinfo.Handler_EmergContactColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHandler_EmergContactNull()
            Me(Me.tablehandlerinfo.Handler_EmergContactColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHandler_ContactPhoneNull() As Boolean
            Return Me.IsNull(Me.tablehandlerinfo.Handler_ContactPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHandler_ContactPhoneNull()
            Me(Me.tablehandlerinfo.Handler_ContactPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHandler_CellNull() As Boolean
            Return Me.IsNull(Me.tablehandlerinfo.Handler_CellColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHandler_CellNull()
            Me(Me.tablehandlerinfo.Handler_CellColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcct_PassNull() As Boolean
            Return Me.IsNull(Me.tablehandlerinfo.Acct_PassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcct_PassNull()
            Me(Me.tablehandlerinfo.Acct_PassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcct_UsernameNull() As Boolean
            Return Me.IsNull(Me.tablehandlerinfo.Acct_UsernameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcct_UsernameNull()
            Me(Me.tablehandlerinfo.Acct_UsernameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcct_LevelNull() As Boolean
            Return Me.IsNull(Me.tablehandlerinfo.Acct_LevelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcct_LevelNull()
            Me(Me.tablehandlerinfo.Acct_LevelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHandler_DefaultK9Null() As Boolean
            Return Me.IsNull(Me.tablehandlerinfo.Handler_DefaultK9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHandler_DefaultK9Null()
            Me(Me.tablehandlerinfo.Handler_DefaultK9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHandler_LastLogNull() As Boolean
            Return Me.IsNull(Me.tablehandlerinfo.Handler_LastLogColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHandler_LastLogNull()
            Me(Me.tablehandlerinfo.Handler_LastLogColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class hidelocRow
        Inherits Global.System.Data.DataRow
        
        Private tablehideloc As hidelocDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablehideloc = CType(Me.Table,hidelocDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property hidelocsel() As String
            Get
                Return CType(Me(Me.tablehideloc.hidelocselColumn),String)
            End Get
            Set
                Me(Me.tablehideloc.hidelocselColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HideLoc_IsNew() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablehideloc.HideLoc_IsNewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HideLoc_IsNew' in table 'hideloc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehideloc.HideLoc_IsNewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HideLoc_Stamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tablehideloc.HideLoc_StampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HideLoc_Stamp' in table 'hideloc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehideloc.HideLoc_StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHideLoc_IsNewNull() As Boolean
            Return Me.IsNull(Me.tablehideloc.HideLoc_IsNewColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHideLoc_IsNewNull()
            Me(Me.tablehideloc.HideLoc_IsNewColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHideLoc_StampNull() As Boolean
            Return Me.IsNull(Me.tablehideloc.HideLoc_StampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHideLoc_StampNull()
            Me(Me.tablehideloc.HideLoc_StampColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class k9infoRow
        Inherits Global.System.Data.DataRow
        
        Private tablek9info As k9infoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablek9info = CType(Me.Table,k9infoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K9_Name() As String
            Get
                Return CType(Me(Me.tablek9info.K9_NameColumn),String)
            End Get
            Set
                Me(Me.tablek9info.K9_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K9_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tablek9info.K9_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K9_Type' in table 'k9info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablek9info.K9_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K9_KennelName() As String
            Get
                Try 
                    Return CType(Me(Me.tablek9info.K9_KennelNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K9_KennelName' in table 'k9info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablek9info.K9_KennelNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K9_DOB() As Date
            Get
                Try 
                    Return CType(Me(Me.tablek9info.K9_DOBColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K9_DOB' in table 'k9info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablek9info.K9_DOBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K9_IDnum() As String
            Get
                Try 
                    Return CType(Me(Me.tablek9info.K9_IDnumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K9_IDnum' in table 'k9info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablek9info.K9_IDnumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K9_POB() As String
            Get
                Try 
                    Return CType(Me(Me.tablek9info.K9_POBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K9_POB' in table 'k9info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablek9info.K9_POBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K9_Trainer() As String
            Get
                Try 
                    Return CType(Me(Me.tablek9info.K9_TrainerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K9_Trainer' in table 'k9info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablek9info.K9_TrainerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K9_TrainerPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tablek9info.K9_TrainerPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K9_TrainerPhone' in table 'k9info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablek9info.K9_TrainerPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K9_Allergies() As String
            Get
                Try 
                    Return CType(Me(Me.tablek9info.K9_AllergiesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K9_Allergies' in table 'k9info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablek9info.K9_AllergiesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K9_Pic() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablek9info.K9_PicColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K9_Pic' in table 'k9info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablek9info.K9_PicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K9_StartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablek9info.K9_StartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K9_StartDate' in table 'k9info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablek9info.K9_StartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K9_RetireDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablek9info.K9_RetireDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K9_RetireDate' in table 'k9info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablek9info.K9_RetireDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K9_RtireReaseon() As String
            Get
                Try 
                    Return CType(Me(Me.tablek9info.K9_RtireReaseonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K9_RtireReaseon' in table 'k9info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablek9info.K9_RtireReaseonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K9_Vet() As String
            Get
                Try 
                    Return CType(Me(Me.tablek9info.K9_VetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K9_Vet' in table 'k9info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablek9info.K9_VetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K9_VetPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tablek9info.K9_VetPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K9_VetPhone' in table 'k9info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablek9info.K9_VetPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K9_Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tablek9info.K9_NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K9_Notes' in table 'k9info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablek9info.K9_NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K9_Fixed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablek9info.K9_FixedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K9_Fixed' in table 'k9info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablek9info.K9_FixedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K9_Active() As String
            Get
                Try 
                    Return CType(Me(Me.tablek9info.K9_ActiveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K9_Active' in table 'k9info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablek9info.K9_ActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K9_Gender() As String
            Get
                Try 
                    Return CType(Me(Me.tablek9info.K9_GenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K9_Gender' in table 'k9info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablek9info.K9_GenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K9Info_TypeTraining() As String
            Get
                Try 
                    Return CType(Me(Me.tablek9info.K9Info_TypeTrainingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K9Info_TypeTraining' in table 'k9info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablek9info.K9Info_TypeTrainingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK9_TypeNull() As Boolean
            Return Me.IsNull(Me.tablek9info.K9_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK9_TypeNull()
            Me(Me.tablek9info.K9_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK9_KennelNameNull() As Boolean
            Return Me.IsNull(Me.tablek9info.K9_KennelNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK9_KennelNameNull()
            Me(Me.tablek9info.K9_KennelNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK9_DOBNull() As Boolean
            Return Me.IsNull(Me.tablek9info.K9_DOBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK9_DOBNull()
            Me(Me.tablek9info.K9_DOBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK9_IDnumNull() As Boolean
            Return Me.IsNull(Me.tablek9info.K9_IDnumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK9_IDnumNull()
            Me(Me.tablek9info.K9_IDnumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK9_POBNull() As Boolean
            Return Me.IsNull(Me.tablek9info.K9_POBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK9_POBNull()
            Me(Me.tablek9info.K9_POBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK9_TrainerNull() As Boolean
            Return Me.IsNull(Me.tablek9info.K9_TrainerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK9_TrainerNull()
            Me(Me.tablek9info.K9_TrainerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK9_TrainerPhoneNull() As Boolean
            Return Me.IsNull(Me.tablek9info.K9_TrainerPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK9_TrainerPhoneNull()
            Me(Me.tablek9info.K9_TrainerPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK9_AllergiesNull() As Boolean
            Return Me.IsNull(Me.tablek9info.K9_AllergiesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK9_AllergiesNull()
            Me(Me.tablek9info.K9_AllergiesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK9_PicNull() As Boolean
            Return Me.IsNull(Me.tablek9info.K9_PicColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK9_PicNull()
            Me(Me.tablek9info.K9_PicColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK9_StartDateNull() As Boolean
            Return Me.IsNull(Me.tablek9info.K9_StartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK9_StartDateNull()
            Me(Me.tablek9info.K9_StartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK9_RetireDateNull() As Boolean
            Return Me.IsNull(Me.tablek9info.K9_RetireDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK9_RetireDateNull()
            Me(Me.tablek9info.K9_RetireDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK9_RtireReaseonNull() As Boolean
            Return Me.IsNull(Me.tablek9info.K9_RtireReaseonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK9_RtireReaseonNull()
            Me(Me.tablek9info.K9_RtireReaseonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK9_VetNull() As Boolean
            Return Me.IsNull(Me.tablek9info.K9_VetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK9_VetNull()
            Me(Me.tablek9info.K9_VetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK9_VetPhoneNull() As Boolean
            Return Me.IsNull(Me.tablek9info.K9_VetPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK9_VetPhoneNull()
            Me(Me.tablek9info.K9_VetPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK9_NotesNull() As Boolean
            Return Me.IsNull(Me.tablek9info.K9_NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK9_NotesNull()
            Me(Me.tablek9info.K9_NotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK9_FixedNull() As Boolean
            Return Me.IsNull(Me.tablek9info.K9_FixedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK9_FixedNull()
            Me(Me.tablek9info.K9_FixedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK9_ActiveNull() As Boolean
            Return Me.IsNull(Me.tablek9info.K9_ActiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK9_ActiveNull()
            Me(Me.tablek9info.K9_ActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK9_GenderNull() As Boolean
            Return Me.IsNull(Me.tablek9info.K9_GenderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK9_GenderNull()
            Me(Me.tablek9info.K9_GenderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK9Info_TypeTrainingNull() As Boolean
            Return Me.IsNull(Me.tablek9info.K9Info_TypeTrainingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK9Info_TypeTrainingNull()
            Me(Me.tablek9info.K9Info_TypeTrainingColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class resumeentriesRow
        Inherits Global.System.Data.DataRow
        
        Private tableresumeentries As resumeentriesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableresumeentries = CType(Me.Table,resumeentriesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Resume_ID() As String
            Get
                Return CType(Me(Me.tableresumeentries.Resume_IDColumn),String)
            End Get
            Set
                Me(Me.tableresumeentries.Resume_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Resume_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableresumeentries.Resume_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Resume_Date' in table 'resumeentries' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableresumeentries.Resume_DateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
