Option Strict Off
Option Explicit On

Partial Public Class dsCRIS
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub CardInteractionRowChangeEventHandler(ByVal sender As Object, ByVal e As CardInteractionRowChangeEvent)
    
    Public Delegate Sub CatSubcatRowChangeEventHandler(ByVal sender As Object, ByVal e As CatSubcatRowChangeEvent)
    
    Public Delegate Sub FamilyRowChangeEventHandler(ByVal sender As Object, ByVal e As FamilyRowChangeEvent)
    
    Public Delegate Sub HotCardExRowChangeEventHandler(ByVal sender As Object, ByVal e As HotCardExRowChangeEvent)
    
    Public Delegate Sub HotCardRowChangeEventHandler(ByVal sender As Object, ByVal e As HotCardRowChangeEvent)
    
    Public Delegate Sub HotcardReasonRowChangeEventHandler(ByVal sender As Object, ByVal e As HotcardReasonRowChangeEvent)
    
    Public Delegate Sub HotcardsOutRowChangeEventHandler(ByVal sender As Object, ByVal e As HotcardsOutRowChangeEvent)
    
    Public Delegate Sub IssuanceDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As IssuanceDetailRowChangeEvent)
    
    Public Delegate Sub IssuanceRowChangeEventHandler(ByVal sender As Object, ByVal e As IssuanceRowChangeEvent)
    
    Public Delegate Sub ParticipantRowChangeEventHandler(ByVal sender As Object, ByVal e As ParticipantRowChangeEvent)
    
    Public Delegate Sub ReplacementBenefitsRowChangeEventHandler(ByVal sender As Object, ByVal e As ReplacementBenefitsRowChangeEvent)
    
    Partial Public Class ReplacementBenefitsRowChangeEvent
        Inherits Global.System.EventArgs
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ReplacementBenefitsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ReplacementBenefitsRow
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class HotcardsOutRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As HotcardsOutRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As HotcardsOutRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As HotcardsOutRow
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class HotcardReasonRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As HotcardReasonRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As HotcardReasonRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As HotcardReasonRow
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
End Class
