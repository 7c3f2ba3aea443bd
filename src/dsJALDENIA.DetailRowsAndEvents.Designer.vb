Partial Public Class dsJALDENIA
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DetailDisplayRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInteractionTypeNull() As Boolean
            Return Me.IsNull(Me.tableDetailDisplay.InteractionTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInteractionTypeNull()
            Me(Me.tableDetailDisplay.InteractionTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInteractionDateNull() As Boolean
            Return Me.IsNull(Me.tableDetailDisplay.InteractionDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInteractionDateNull()
            Me(Me.tableDetailDisplay.InteractionDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpot1Null() As Boolean
            Return Me.IsNull(Me.tableDetailDisplay.Spot1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpot1Null()
            Me(Me.tableDetailDisplay.Spot1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpot2Null() As Boolean
            Return Me.IsNull(Me.tableDetailDisplay.Spot2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpot2Null()
            Me(Me.tableDetailDisplay.Spot2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpot3Null() As Boolean
            Return Me.IsNull(Me.tableDetailDisplay.Spot3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpot3Null()
            Me(Me.tableDetailDisplay.Spot3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpot4Null() As Boolean
            Return Me.IsNull(Me.tableDetailDisplay.Spot4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpot4Null()
            Me(Me.tableDetailDisplay.Spot4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpot5Null() As Boolean
            Return Me.IsNull(Me.tableDetailDisplay.Spot5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpot5Null()
            Me(Me.tableDetailDisplay.Spot5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpot6Null() As Boolean
            Return Me.IsNull(Me.tableDetailDisplay.Spot6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpot6Null()
            Me(Me.tableDetailDisplay.Spot6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpot7Null() As Boolean
            Return Me.IsNull(Me.tableDetailDisplay.Spot7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpot7Null()
            Me(Me.tableDetailDisplay.Spot7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpot8Null() As Boolean
            Return Me.IsNull(Me.tableDetailDisplay.Spot8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpot8Null()
            Me(Me.tableDetailDisplay.Spot8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpot9Null() As Boolean
            Return Me.IsNull(Me.tableDetailDisplay.Spot9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpot9Null()
            Me(Me.tableDetailDisplay.Spot9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpot10Null() As Boolean
            Return Me.IsNull(Me.tableDetailDisplay.Spot10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpot10Null()
            Me(Me.tableDetailDisplay.Spot10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpot11Null() As Boolean
            Return Me.IsNull(Me.tableDetailDisplay.Spot11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpot11Null()
            Me(Me.tableDetailDisplay.Spot11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpot12Null() As Boolean
            Return Me.IsNull(Me.tableDetailDisplay.Spot12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpot12Null()
            Me(Me.tableDetailDisplay.Spot12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpot13Null() As Boolean
            Return Me.IsNull(Me.tableDetailDisplay.Spot13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpot13Null()
            Me(Me.tableDetailDisplay.Spot13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpot14Null() As Boolean
            Return Me.IsNull(Me.tableDetailDisplay.Spot14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpot14Null()
            Me(Me.tableDetailDisplay.Spot14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpot15Null() As Boolean
            Return Me.IsNull(Me.tableDetailDisplay.Spot15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpot15Null()
            Me(Me.tableDetailDisplay.Spot15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpot16Null() As Boolean
            Return Me.IsNull(Me.tableDetailDisplay.Spot16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpot16Null()
            Me(Me.tableDetailDisplay.Spot16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpot17Null() As Boolean
            Return Me.IsNull(Me.tableDetailDisplay.Spot17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpot17Null()
            Me(Me.tableDetailDisplay.Spot17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpot18Null() As Boolean
            Return Me.IsNull(Me.tableDetailDisplay.Spot18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpot18Null()
            Me(Me.tableDetailDisplay.Spot18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpot19Null() As Boolean
            Return Me.IsNull(Me.tableDetailDisplay.Spot19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpot19Null()
            Me(Me.tableDetailDisplay.Spot19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpot20Null() As Boolean
            Return Me.IsNull(Me.tableDetailDisplay.Spot20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpot20Null()
            Me(Me.tableDetailDisplay.Spot20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirstDateToSpendNull() As Boolean
            Return Me.IsNull(Me.tableDetailDisplay.FirstDateToSpendColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirstDateToSpendNull()
            Me(Me.tableDetailDisplay.FirstDateToSpendColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPANNull() As Boolean
            Return Me.IsNull(Me.tableDetailDisplay.PANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPANNull()
            Me(Me.tableDetailDisplay.PANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirstDateStringNull() As Boolean
            Return Me.IsNull(Me.tableDetailDisplay.FirstDateStringColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirstDateStringNull()
            Me(Me.tableDetailDisplay.FirstDateStringColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DetailMapsRow
        Inherits Global.System.Data.DataRow
        
        Private tableDetailMaps As DetailMapsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDetailMaps = CType(Me.Table,DetailMapsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CatSubcat() As String
            Get
                Return CType(Me(Me.tableDetailMaps.CatSubcatColumn),String)
            End Get
            Set
                Me(Me.tableDetailMaps.CatSubcatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Spot() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDetailMaps.SpotColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spot' in table 'DetailMaps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailMaps.SpotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpotNull() As Boolean
            Return Me.IsNull(Me.tableDetailMaps.SpotColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpotNull()
            Me(Me.tableDetailMaps.SpotColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CatSubcatRow
        Inherits Global.System.Data.DataRow
        
        Private tableCatSubcat As CatSubcatDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCatSubcat = CType(Me.Table,CatSubcatDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cat() As Integer
            Get
                Return CType(Me(Me.tableCatSubcat.CatColumn),Integer)
            End Get
            Set
                Me(Me.tableCatSubcat.CatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubCat() As Integer
            Get
                Return CType(Me(Me.tableCatSubcat.SubCatColumn),Integer)
            End Get
            Set
                Me(Me.tableCatSubcat.SubCatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CatDesc() As String
            Get
                Return CType(Me(Me.tableCatSubcat.CatDescColumn),String)
            End Get
            Set
                Me(Me.tableCatSubcat.CatDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubCatDesc() As String
            Get
                Return CType(Me(Me.tableCatSubcat.SubCatDescColumn),String)
            End Get
            Set
                Me(Me.tableCatSubcat.SubCatDescColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ReplacementDetailRow
        Inherits Global.System.Data.DataRow
        
        Private tableReplacementDetail As ReplacementDetailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableReplacementDetail = CType(Me.Table,ReplacementDetailDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Issued() As String
            Get
                Try 
                    Return CType(Me(Me.tableReplacementDetail.IssuedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Issued' in table 'ReplacementDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReplacementDetail.IssuedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hotlisted() As String
            Get
                Try 
                    Return CType(Me(Me.tableReplacementDetail.HotlistedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hotlisted' in table 'ReplacementDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReplacementDetail.HotlistedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StartReplacement() As String
            Get
                Try 
                    Return CType(Me(Me.tableReplacementDetail.StartReplacementColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartReplacement' in table 'ReplacementDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReplacementDetail.StartReplacementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Replaced() As String
            Get
                Try 
                    Return CType(Me(Me.tableReplacementDetail.ReplacedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Replaced' in table 'ReplacementDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReplacementDetail.ReplacedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAN() As String
            Get
                Return CType(Me(Me.tableReplacementDetail.PANColumn),String)
            End Get
            Set
                Me(Me.tableReplacementDetail.PANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CanBeReplaced() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableReplacementDetail.CanBeReplacedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CanBeReplaced' in table 'ReplacementDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReplacementDetail.CanBeReplacedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIssuedNull() As Boolean
            Return Me.IsNull(Me.tableReplacementDetail.IssuedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIssuedNull()
            Me(Me.tableReplacementDetail.IssuedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHotlistedNull() As Boolean
            Return Me.IsNull(Me.tableReplacementDetail.HotlistedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHotlistedNull()
            Me(Me.tableReplacementDetail.HotlistedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStartReplacementNull() As Boolean
            Return Me.IsNull(Me.tableReplacementDetail.StartReplacementColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStartReplacementNull()
            Me(Me.tableReplacementDetail.StartReplacementColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReplacedNull() As Boolean
            Return Me.IsNull(Me.tableReplacementDetail.ReplacedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReplacedNull()
            Me(Me.tableReplacementDetail.ReplacedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanBeReplacedNull() As Boolean
            Return Me.IsNull(Me.tableReplacementDetail.CanBeReplacedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanBeReplacedNull()
            Me(Me.tableReplacementDetail.CanBeReplacedColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ScheduleRow
        Inherits Global.System.Data.DataRow
        
        Private tableSchedule As ScheduleDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSchedule = CType(Me.Table,ScheduleDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ScheduleID() As Integer
            Get
                Return CType(Me(Me.tableSchedule.ScheduleIDColumn),Integer)
            End Get
            Set
                Me(Me.tableSchedule.ScheduleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vendor() As Long
            Get
                Return CType(Me(Me.tableSchedule.VendorColumn),Long)
            End Get
            Set
                Me(Me.tableSchedule.VendorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GmtOffset() As Integer
            Get
                Return CType(Me(Me.tableSchedule.GmtOffsetColumn),Integer)
            End Get
            Set
                Me(Me.tableSchedule.GmtOffsetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Monday() As Boolean
            Get
                Return CType(Me(Me.tableSchedule.MondayColumn),Boolean)
            End Get
            Set
                Me(Me.tableSchedule.MondayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tuesday() As Boolean
            Get
                Return CType(Me(Me.tableSchedule.TuesdayColumn),Boolean)
            End Get
            Set
                Me(Me.tableSchedule.TuesdayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Wednesday() As Boolean
            Get
                Return CType(Me(Me.tableSchedule.WednesdayColumn),Boolean)
            End Get
            Set
                Me(Me.tableSchedule.WednesdayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Thursday() As Boolean
            Get
                Return CType(Me(Me.tableSchedule.ThursdayColumn),Boolean)
            End Get
            Set
                Me(Me.tableSchedule.ThursdayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Friday() As Boolean
            Get
                Return CType(Me(Me.tableSchedule.FridayColumn),Boolean)
            End Get
            Set
                Me(Me.tableSchedule.FridayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Saturday() As Boolean
            Get
                Return CType(Me(Me.tableSchedule.SaturdayColumn),Boolean)
            End Get
            Set
                Me(Me.tableSchedule.SaturdayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sunday() As Boolean
            Get
                Return CType(Me(Me.tableSchedule.SundayColumn),Boolean)
            End Get
            Set
                Me(Me.tableSchedule.SundayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MondayOpen() As Short
            Get
                Return CType(Me(Me.tableSchedule.MondayOpenColumn),Short)
            End Get
            Set
                Me(Me.tableSchedule.MondayOpenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MondayClose() As Short
            Get
                Return CType(Me(Me.tableSchedule.MondayCloseColumn),Short)
            End Get
            Set
                Me(Me.tableSchedule.MondayCloseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TuesdayOpen() As Short
            Get
                Return CType(Me(Me.tableSchedule.TuesdayOpenColumn),Short)
            End Get
            Set
                Me(Me.tableSchedule.TuesdayOpenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TuesdayClose() As Short
            Get
                Return CType(Me(Me.tableSchedule.TuesdayCloseColumn),Short)
            End Get
            Set
                Me(Me.tableSchedule.TuesdayCloseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WednesdayOpen() As Short
            Get
                Return CType(Me(Me.tableSchedule.WednesdayOpenColumn),Short)
            End Get
            Set
                Me(Me.tableSchedule.WednesdayOpenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WednesdayClose() As Short
            Get
                Return CType(Me(Me.tableSchedule.WednesdayCloseColumn),Short)
            End Get
            Set
                Me(Me.tableSchedule.WednesdayCloseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ThursdayOpen() As Short
            Get
                Return CType(Me(Me.tableSchedule.ThursdayOpenColumn),Short)
            End Get
            Set
                Me(Me.tableSchedule.ThursdayOpenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ThursdayClose() As Short
            Get
                Return CType(Me(Me.tableSchedule.ThursdayCloseColumn),Short)
            End Get
            Set
                Me(Me.tableSchedule.ThursdayCloseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FridayOpen() As Short
            Get
                Return CType(Me(Me.tableSchedule.FridayOpenColumn),Short)
            End Get
            Set
                Me(Me.tableSchedule.FridayOpenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FridayClose() As Short
            Get
                Return CType(Me(Me.tableSchedule.FridayCloseColumn),Short)
            End Get
            Set
                Me(Me.tableSchedule.FridayCloseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SaturdayOpen() As Short
            Get
                Return CType(Me(Me.tableSchedule.SaturdayOpenColumn),Short)
            End Get
            Set
                Me(Me.tableSchedule.SaturdayOpenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SaturdayClose() As Short
            Get
                Return CType(Me(Me.tableSchedule.SaturdayCloseColumn),Short)
            End Get
            Set
                Me(Me.tableSchedule.SaturdayCloseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SundayOpen() As Short
            Get
                Return CType(Me(Me.tableSchedule.SundayOpenColumn),Short)
            End Get
            Set
                Me(Me.tableSchedule.SundayOpenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SundayClose() As Short
            Get
                Return CType(Me(Me.tableSchedule.SundayCloseColumn),Short)
            End Get
            Set
                Me(Me.tableSchedule.SundayCloseColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FamilySearchRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FamilySearchRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As FamilySearchRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As FamilySearchRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class InteractionDetailsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As InteractionDetailsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As InteractionDetailsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As InteractionDetailsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DetailDisplayRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DetailDisplayRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DetailDisplayRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DetailDisplayRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DetailMapsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DetailMapsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DetailMapsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DetailMapsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CatSubcatRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CatSubcatRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CatSubcatRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CatSubcatRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ReplacementDetailRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ReplacementDetailRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ReplacementDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ReplacementDetailRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ScheduleRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ScheduleRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ScheduleRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ScheduleRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
