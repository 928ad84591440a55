Namespace Test1DataSetTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSD"& _ 
        "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _personalstammTableAdapter As PersonalstammTableAdapter
        
        Private _lohnkontoTableAdapter As LohnkontoTableAdapter
        
        Private _firmenstammTableAdapter As FirmenstammTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PersonalstammTableAdapter() As PersonalstammTableAdapter
            Get
                Return Me._personalstammTableAdapter
            End Get
            Set
                Me._personalstammTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LohnkontoTableAdapter() As LohnkontoTableAdapter
            Get
                Return Me._lohnkontoTableAdapter
            End Get
            Set
                Me._lohnkontoTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FirmenstammTableAdapter() As FirmenstammTableAdapter
            Get
                Return Me._firmenstammTableAdapter
            End Get
            Set
                Me._firmenstammTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        '''<summary>
        '''Saves the added and changed rows, parents (Firmenstamm, Personalstamm) before children (Lohnkonto),
        '''then the deleted rows, children before parents.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As Global.Test1.Test1DataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            Dim states() As Global.System.Data.DataViewRowState = New Global.System.Data.DataViewRowState() {Global.System.Data.DataViewRowState.Added, Global.System.Data.DataViewRowState.ModifiedCurrent}
            If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                Global.System.Array.Reverse(states)
            End If
            Dim result As Integer = 0
            For Each state As Global.System.Data.DataViewRowState In states
                If (Not (Me._firmenstammTableAdapter) Is Nothing) Then
                    result = (result + Me._firmenstammTableAdapter.Update(dataSet.Firmenstamm.Select(Nothing, Nothing, state)))
                End If
                If (Not (Me._personalstammTableAdapter) Is Nothing) Then
                    result = (result + Me._personalstammTableAdapter.Update(dataSet.Personalstamm.Select(Nothing, Nothing, state)))
                End If
                If (Not (Me._lohnkontoTableAdapter) Is Nothing) Then
                    result = (result + Me._lohnkontoTableAdapter.Update(dataSet.Lohnkonto.Select(Nothing, Nothing, state)))
                End If
            Next
            Dim deleted As Global.System.Data.DataViewRowState = Global.System.Data.DataViewRowState.Deleted
            If (Not (Me._lohnkontoTableAdapter) Is Nothing) Then
                result = (result + Me._lohnkontoTableAdapter.Update(dataSet.Lohnkonto.Select(Nothing, Nothing, deleted)))
            End If
            If (Not (Me._personalstammTableAdapter) Is Nothing) Then
                result = (result + Me._personalstammTableAdapter.Update(dataSet.Personalstamm.Select(Nothing, Nothing, deleted)))
            End If
            If (Not (Me._firmenstammTableAdapter) Is Nothing) Then
                result = (result + Me._firmenstammTableAdapter.Update(dataSet.Firmenstamm.Select(Nothing, Nothing, deleted)))
            End If
            Return result
        End Function
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
    End Class
    
End Namespace
