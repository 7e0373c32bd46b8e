Option Strict Off
Option Explicit On

Partial Public Class WELDEFENDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class trainingRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_StartNull()
            Me(Me.tabletraining.TNG_StartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_FinishNull() As Boolean
            Return Me.IsNull(Me.tabletraining.TNG_FinishColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_FinishNull()
            Me(Me.tabletraining.TNG_FinishColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_TotalTimeNull() As Boolean
            Return Me.IsNull(Me.tabletraining.TNG_TotalTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_TotalTimeNull()
            Me(Me.tabletraining.TNG_TotalTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_HandlerNull() As Boolean
            Return Me.IsNull(Me.tabletraining.TNG_HandlerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_HandlerNull()
            Me(Me.tabletraining.TNG_HandlerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_K9Null() As Boolean
            Return Me.IsNull(Me.tabletraining.TNG_K9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_K9Null()
            Me(Me.tabletraining.TNG_K9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_LocationNull() As Boolean
            Return Me.IsNull(Me.tabletraining.TNG_LocationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_LocationNull()
            Me(Me.tabletraining.TNG_LocationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_CityNull() As Boolean
            Return Me.IsNull(Me.tabletraining.TNG_CityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_CityNull()
            Me(Me.tabletraining.TNG_CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_DistrictNull() As Boolean
            Return Me.IsNull(Me.tabletraining.TNG_DistrictColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_DistrictNull()
            Me(Me.tabletraining.TNG_DistrictColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_SummaryNull() As Boolean
            Return Me.IsNull(Me.tabletraining.TNG_SummaryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_SummaryNull()
            Me(Me.tabletraining.TNG_SummaryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_HandlerCommentsNull() As Boolean
            Return Me.IsNull(Me.tabletraining.TNG_HandlerCommentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_HandlerCommentsNull()
            Me(Me.tabletraining.TNG_HandlerCommentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_CountNull() As Boolean
            Return Me.IsNull(Me.tabletraining.TNG_CountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_CountNull()
            Me(Me.tabletraining.TNG_CountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_TeamTypeNull() As Boolean
            Return Me.IsNull(Me.tabletraining.TNG_TeamTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_TeamTypeNull()
            Me(Me.tabletraining.TNG_TeamTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_StartMilesNull() As Boolean
            Return Me.IsNull(Me.tabletraining.TNG_StartMilesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_StartMilesNull()
            Me(Me.tabletraining.TNG_StartMilesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_EndMilesNull() As Boolean
            Return Me.IsNull(Me.tabletraining.TNG_EndMilesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_EndMilesNull()
            Me(Me.tabletraining.TNG_EndMilesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_TotalMilesNull() As Boolean
            Return Me.IsNull(Me.tabletraining.TNG_TotalMilesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_TotalMilesNull()
            Me(Me.tabletraining.TNG_TotalMilesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_GroundCondNull() As Boolean
            Return Me.IsNull(Me.tabletraining.TNG_GroundCondColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_GroundCondNull()
            Me(Me.tabletraining.TNG_GroundCondColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_Weather1Null() As Boolean
            Return Me.IsNull(Me.tabletraining.TNG_Weather1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_Weather1Null()
            Me(Me.tabletraining.TNG_Weather1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_Weather2Null() As Boolean
            Return Me.IsNull(Me.tabletraining.TNG_Weather2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_Weather2Null()
            Me(Me.tabletraining.TNG_Weather2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_TempNull() As Boolean
            Return Me.IsNull(Me.tabletraining.TNG_TempColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_TempNull()
            Me(Me.tabletraining.TNG_TempColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_WindDirNull() As Boolean
            Return Me.IsNull(Me.tabletraining.TNG_WindDirColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_WindDirNull()
            Me(Me.tabletraining.TNG_WindDirColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_DutyStatNull() As Boolean
            Return Me.IsNull(Me.tabletraining.TNG_DutyStatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_DutyStatNull()
            Me(Me.tabletraining.TNG_DutyStatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_HandlerTrainingNull() As Boolean
            Return Me.IsNull(Me.tabletraining.TNG_HandlerTrainingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_HandlerTrainingNull()
            Me(Me.tabletraining.TNG_HandlerTrainingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_TypeNull() As Boolean
            Return Me.IsNull(Me.tabletraining.TNG_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_TypeNull()
            Me(Me.tabletraining.TNG_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_TeamIDNull() As Boolean
            Return Me.IsNull(Me.tabletraining.TNG_TeamIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_TeamIDNull()
            Me(Me.tabletraining.TNG_TeamIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_CompTimeNull() As Boolean
            Return Me.IsNull(Me.tabletraining.TNG_CompTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_CompTimeNull()
            Me(Me.tabletraining.TNG_CompTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_NonCompNull() As Boolean
            Return Me.IsNull(Me.tabletraining.TNG_NonCompColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_NonCompNull()
            Me(Me.tabletraining.TNG_NonCompColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_ClassNameNull() As Boolean
            Return Me.IsNull(Me.tabletraining.TNG_ClassNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_ClassNameNull()
            Me(Me.tabletraining.TNG_ClassNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_ClassinfoNull() As Boolean
            Return Me.IsNull(Me.tabletraining.TNG_ClassinfoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_ClassinfoNull()
            Me(Me.tabletraining.TNG_ClassinfoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_ClassToResumeNull() As Boolean
            Return Me.IsNull(Me.tabletraining.TNG_ClassToResumeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_ClassToResumeNull()
            Me(Me.tabletraining.TNG_ClassToResumeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_AgyNumberNull() As Boolean
            Return Me.IsNull(Me.tabletraining.TNG_AgyNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_AgyNumberNull()
            Me(Me.tabletraining.TNG_AgyNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_ActPresentNull() As Boolean
            Return Me.IsNull(Me.tabletraining.TNG_ActPresentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_ActPresentNull()
            Me(Me.tabletraining.TNG_ActPresentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_IsNewNull() As Boolean
            Return Me.IsNull(Me.tabletraining.TNG_IsNewColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_IsNewNull()
            Me(Me.tabletraining.TNG_IsNewColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_StampNull() As Boolean
            Return Me.IsNull(Me.tabletraining.TNG_StampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_StampNull()
            Me(Me.tabletraining.TNG_StampColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettrainingactsRows() As trainingactsRow()
            If (Me.Table.ChildRelations("trainingtrainingacts") Is Nothing) Then
                Return New trainingactsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("trainingtrainingacts")),trainingactsRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PicInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tablePicInfo As PicInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePicInfo = CType(Me.Table,PicInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pic_ID() As String
            Get
                Return CType(Me(Me.tablePicInfo.Pic_IDColumn),String)
            End Get
            Set
                Me(Me.tablePicInfo.Pic_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pic_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tablePicInfo.Pic_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pic_Name' in table 'PicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePicInfo.Pic_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pic_Process() As String
            Get
                Try 
                    Return CType(Me(Me.tablePicInfo.Pic_ProcessColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pic_Process' in table 'PicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePicInfo.Pic_ProcessColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pic_Description() As String
            Get
                Try 
                    Return CType(Me(Me.tablePicInfo.Pic_DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pic_Description' in table 'PicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePicInfo.Pic_DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pic_Author() As String
            Get
                Try 
                    Return CType(Me(Me.tablePicInfo.Pic_AuthorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pic_Author' in table 'PicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePicInfo.Pic_AuthorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pic_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePicInfo.Pic_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pic_Date' in table 'PicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePicInfo.Pic_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pic_Keyword() As String
            Get
                Try 
                    Return CType(Me(Me.tablePicInfo.Pic_KeywordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pic_Keyword' in table 'PicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePicInfo.Pic_KeywordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pic_Misc() As String
            Get
                Try 
                    Return CType(Me(Me.tablePicInfo.Pic_MiscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pic_Misc' in table 'PicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePicInfo.Pic_MiscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pic_FileType() As String
            Get
                Try 
                    Return CType(Me(Me.tablePicInfo.Pic_FileTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pic_FileType' in table 'PicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePicInfo.Pic_FileTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPic_NameNull() As Boolean
            Return Me.IsNull(Me.tablePicInfo.Pic_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPic_NameNull()
            Me(Me.tablePicInfo.Pic_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPic_ProcessNull() As Boolean
            Return Me.IsNull(Me.tablePicInfo.Pic_ProcessColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPic_ProcessNull()
            Me(Me.tablePicInfo.Pic_ProcessColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPic_DescriptionNull() As Boolean
            Return Me.IsNull(Me.tablePicInfo.Pic_DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPic_DescriptionNull()
            Me(Me.tablePicInfo.Pic_DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPic_AuthorNull() As Boolean
            Return Me.IsNull(Me.tablePicInfo.Pic_AuthorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPic_AuthorNull()
            Me(Me.tablePicInfo.Pic_AuthorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPic_DateNull() As Boolean
            Return Me.IsNull(Me.tablePicInfo.Pic_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPic_DateNull()
            Me(Me.tablePicInfo.Pic_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPic_KeywordNull() As Boolean
            Return Me.IsNull(Me.tablePicInfo.Pic_KeywordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPic_KeywordNull()
            Me(Me.tablePicInfo.Pic_KeywordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPic_MiscNull() As Boolean
            Return Me.IsNull(Me.tablePicInfo.Pic_MiscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPic_MiscNull()
            Me(Me.tablePicInfo.Pic_MiscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPic_FileTypeNull() As Boolean
            Return Me.IsNull(Me.tablePicInfo.Pic_FileTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPic_FileTypeNull()
            Me(Me.tablePicInfo.Pic_FileTypeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class BoloRow
        Inherits Global.System.Data.DataRow
        
        Private tableBolo As BoloDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBolo = CType(Me.Table,BoloDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bolo_ID() As String
            Get
                Return CType(Me(Me.tableBolo.Bolo_IDColumn),String)
            End Get
            Set
                Me(Me.tableBolo.Bolo_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bolo_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableBolo.Bolo_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bolo_Name' in table 'Bolo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBolo.Bolo_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bolo_DOB() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBolo.Bolo_DOBColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bolo_DOB' in table 'Bolo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBolo.Bolo_DOBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bolo_SSN() As String
            Get
                Try 
                    Return CType(Me(Me.tableBolo.Bolo_SSNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bolo_SSN' in table 'Bolo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBolo.Bolo_SSNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bolo_Gender() As String
            Get
                Try 
                    Return CType(Me(Me.tableBolo.Bolo_GenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bolo_Gender' in table 'Bolo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBolo.Bolo_GenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bolo_Race() As String
            Get
                Try 
                    Return CType(Me(Me.tableBolo.Bolo_RaceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bolo_Race' in table 'Bolo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBolo.Bolo_RaceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bolo_Hgt() As String
            Get
                Try 
                    Return CType(Me(Me.tableBolo.Bolo_HgtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bolo_Hgt' in table 'Bolo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBolo.Bolo_HgtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bolo_Wgt() As String
            Get
                Try 
                    Return CType(Me(Me.tableBolo.Bolo_WgtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bolo_Wgt' in table 'Bolo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBolo.Bolo_WgtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bolo_EyeColor() As String
            Get
                Try 
                    Return CType(Me(Me.tableBolo.Bolo_EyeColorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bolo_EyeColor' in table 'Bolo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBolo.Bolo_EyeColorColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
