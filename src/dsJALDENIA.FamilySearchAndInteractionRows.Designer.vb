Option Strict Off
Option Explicit On

Partial Public Class dsJALDENIA
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FamilySearchRow
        Inherits Global.System.Data.DataRow
        
        Private tableFamilySearch As FamilySearchDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFamilySearch = CType(Me.Table,FamilySearchDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParticipantID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFamilySearch.ParticipantIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParticipantID' in table 'FamilySearch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilySearch.ParticipantIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FamilyID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFamilySearch.FamilyIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FamilyID' in table 'FamilySearch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilySearch.FamilyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParticipantName() As String
            Get
                Try 
                    Return CType(Me(Me.tableFamilySearch.ParticipantNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParticipantName' in table 'FamilySearch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilySearch.ParticipantNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HeadOfHouseholdName() As String
            Get
                Try 
                    Return CType(Me(Me.tableFamilySearch.HeadOfHouseholdNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HeadOfHouseholdName' in table 'FamilySearch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilySearch.HeadOfHouseholdNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PartDOB() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFamilySearch.PartDOBColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartDOB' in table 'FamilySearch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilySearch.PartDOBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HoHDOB() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFamilySearch.HoHDOBColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HoHDOB' in table 'FamilySearch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilySearch.HoHDOBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pDOB() As String
            Get
                Try 
                    Return CType(Me(Me.tableFamilySearch.pDOBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pDOB' in table 'FamilySearch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilySearch.pDOBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property hDOB() As String
            Get
                Try 
                    Return CType(Me(Me.tableFamilySearch.hDOBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hDOB' in table 'FamilySearch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilySearch.hDOBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParticipantIDNull() As Boolean
            Return Me.IsNull(Me.tableFamilySearch.ParticipantIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParticipantIDNull()
            Me(Me.tableFamilySearch.ParticipantIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFamilyIDNull() As Boolean
            Return Me.IsNull(Me.tableFamilySearch.FamilyIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFamilyIDNull()
            Me(Me.tableFamilySearch.FamilyIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParticipantNameNull() As Boolean
            Return Me.IsNull(Me.tableFamilySearch.ParticipantNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParticipantNameNull()
            Me(Me.tableFamilySearch.ParticipantNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHeadOfHouseholdNameNull() As Boolean
            Return Me.IsNull(Me.tableFamilySearch.HeadOfHouseholdNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHeadOfHouseholdNameNull()
            Me(Me.tableFamilySearch.HeadOfHouseholdNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPartDOBNull() As Boolean
            Return Me.IsNull(Me.tableFamilySearch.PartDOBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPartDOBNull()
            Me(Me.tableFamilySearch.PartDOBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHoHDOBNull() As Boolean
            Return Me.IsNull(Me.tableFamilySearch.HoHDOBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHoHDOBNull()
            Me(Me.tableFamilySearch.HoHDOBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspDOBNull() As Boolean
            Return Me.IsNull(Me.tableFamilySearch.pDOBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpDOBNull()
            Me(Me.tableFamilySearch.pDOBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshDOBNull() As Boolean
            Return Me.IsNull(Me.tableFamilySearch.hDOBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethDOBNull()
            Me(Me.tableFamilySearch.hDOBColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class InteractionDetailsRow
        Inherits Global.System.Data.DataRow
        
        Private tableInteractionDetails As InteractionDetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInteractionDetails = CType(Me.Table,InteractionDetailsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Family() As Long
            Get
                Try 
                    Return CType(Me(Me.tableInteractionDetails.FamilyColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Family' in table 'InteractionDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInteractionDetails.FamilyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InteractionTypeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInteractionDetails.InteractionTypeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InteractionTypeID' in table 'InteractionDetails' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableInteractionDetails.InteractionTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InteractionType() As String
            Get
                Try 
                    Return CType(Me(Me.tableInteractionDetails.InteractionTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InteractionType' in table 'InteractionDetails' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableInteractionDetails.InteractionTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransactionDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInteractionDetails.TransactionDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransactionDate' in table 'InteractionDetails' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableInteractionDetails.TransactionDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FirstDateToSpend() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInteractionDetails.FirstDateToSpendColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstDateToSpend' in table 'InteractionDetails' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableInteractionDetails.FirstDateToSpendColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cat() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInteractionDetails.CatColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cat' in table 'InteractionDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInteractionDetails.CatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubCat() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInteractionDetails.SubCatColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubCat' in table 'InteractionDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInteractionDetails.SubCatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInteractionDetails.QtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Qty' in table 'InteractionDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInteractionDetails.QtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFamilyNull() As Boolean
            Return Me.IsNull(Me.tableInteractionDetails.FamilyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFamilyNull()
            Me(Me.tableInteractionDetails.FamilyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInteractionTypeIDNull() As Boolean
            Return Me.IsNull(Me.tableInteractionDetails.InteractionTypeIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInteractionTypeIDNull()
            Me(Me.tableInteractionDetails.InteractionTypeIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInteractionTypeNull() As Boolean
            Return Me.IsNull(Me.tableInteractionDetails.InteractionTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInteractionTypeNull()
            Me(Me.tableInteractionDetails.InteractionTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransactionDateNull() As Boolean
            Return Me.IsNull(Me.tableInteractionDetails.TransactionDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransactionDateNull()
            Me(Me.tableInteractionDetails.TransactionDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirstDateToSpendNull() As Boolean
            Return Me.IsNull(Me.tableInteractionDetails.FirstDateToSpendColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirstDateToSpendNull()
            Me(Me.tableInteractionDetails.FirstDateToSpendColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCatNull() As Boolean
            Return Me.IsNull(Me.tableInteractionDetails.CatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCatNull()
            Me(Me.tableInteractionDetails.CatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubCatNull() As Boolean
            Return Me.IsNull(Me.tableInteractionDetails.SubCatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubCatNull()
            Me(Me.tableInteractionDetails.SubCatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtyNull() As Boolean
            Return Me.IsNull(Me.tableInteractionDetails.QtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtyNull()
            Me(Me.tableInteractionDetails.QtyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DetailDisplayRow
        Inherits Global.System.Data.DataRow
        
        Private tableDetailDisplay As DetailDisplayDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDetailDisplay = CType(Me.Table,DetailDisplayDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InteractionType() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailDisplay.InteractionTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InteractionType' in table 'DetailDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailDisplay.InteractionTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InteractionDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDetailDisplay.InteractionDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InteractionDate' in table 'DetailDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailDisplay.InteractionDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Spot1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailDisplay.Spot1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spot1' in table 'DetailDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailDisplay.Spot1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Spot2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailDisplay.Spot2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spot2' in table 'DetailDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailDisplay.Spot2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Spot3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailDisplay.Spot3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spot3' in table 'DetailDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailDisplay.Spot3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Spot4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailDisplay.Spot4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spot4' in table 'DetailDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailDisplay.Spot4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Spot5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailDisplay.Spot5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spot5' in table 'DetailDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailDisplay.Spot5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Spot6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailDisplay.Spot6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spot6' in table 'DetailDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailDisplay.Spot6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Spot7() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailDisplay.Spot7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spot7' in table 'DetailDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailDisplay.Spot7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Spot8() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailDisplay.Spot8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spot8' in table 'DetailDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailDisplay.Spot8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Spot9() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailDisplay.Spot9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spot9' in table 'DetailDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailDisplay.Spot9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Spot10() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailDisplay.Spot10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spot10' in table 'DetailDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailDisplay.Spot10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Spot11() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailDisplay.Spot11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spot11' in table 'DetailDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailDisplay.Spot11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Spot12() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailDisplay.Spot12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spot12' in table 'DetailDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailDisplay.Spot12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Spot13() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailDisplay.Spot13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spot13' in table 'DetailDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailDisplay.Spot13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Spot14() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailDisplay.Spot14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spot14' in table 'DetailDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailDisplay.Spot14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Spot15() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailDisplay.Spot15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spot15' in table 'DetailDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailDisplay.Spot15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Spot16() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailDisplay.Spot16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spot16' in table 'DetailDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailDisplay.Spot16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Spot17() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailDisplay.Spot17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spot17' in table 'DetailDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailDisplay.Spot17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Spot18() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailDisplay.Spot18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spot18' in table 'DetailDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailDisplay.Spot18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Spot19() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailDisplay.Spot19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spot19' in table 'DetailDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailDisplay.Spot19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Spot20() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailDisplay.Spot20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spot20' in table 'DetailDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailDisplay.Spot20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FirstDateToSpend() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDetailDisplay.FirstDateToSpendColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstDateToSpend' in table 'DetailDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailDisplay.FirstDateToSpendColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAN() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailDisplay.PANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAN' in table 'DetailDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailDisplay.PANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FirstDateString() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailDisplay.FirstDateStringColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstDateString' in table 'DetailDisplay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailDisplay.FirstDateStringColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
