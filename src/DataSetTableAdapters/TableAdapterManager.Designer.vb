Namespace DataSetTableAdapters
    
    '''<summary>
    '''TableAdapterManager используется для управления TableAdapter. Он предназначен для
    '''выполнения таких задач, как упорядочение вставок, обновлений и удалений.
    '''</summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSDesigner" & _
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Public Class TableAdapterManager
        Inherits System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _anketaTableAdapter As anketaTableAdapter
        
        Private _anketa_vigTableAdapter As anketa_vigTableAdapter
        
        Private _postavTableAdapter As PostavTableAdapter
        
        Private _kolTableAdapter As KolTableAdapter
        
        Private _kl_mszTableAdapter As kl_mszTableAdapter
        
        Private _import_tableTableAdapter As import_tableTableAdapter
        
        Private _kl_mer_soc_zachTableAdapter As kl_mer_soc_zachTableAdapter
        
        Private _kl_spr_urovenTableAdapter As kl_spr_urovenTableAdapter
        
        Private _kl_formaTableAdapter As kl_formaTableAdapter
        
        Private _kl_rubricatorTableAdapter As kl_rubricatorTableAdapter
        
        Private _kl_ist_finTableAdapter As kl_ist_finTableAdapter
        
        Private _usersTableAdapter As usersTableAdapter
        
        Private _kl_period_predTableAdapter As kl_period_predTableAdapter
        
        Private _kl_ed_izmTableAdapter As kl_ed_izmTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As System.Data.IDbConnection
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property anketaTableAdapter() As anketaTableAdapter
            Get
                Return Me._anketaTableAdapter
            End Get
            Set
                Me._anketaTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property anketa_vigTableAdapter() As anketa_vigTableAdapter
            Get
                Return Me._anketa_vigTableAdapter
            End Get
            Set
                Me._anketa_vigTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property PostavTableAdapter() As PostavTableAdapter
            Get
                Return Me._postavTableAdapter
            End Get
            Set
                Me._postavTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property KolTableAdapter() As KolTableAdapter
            Get
                Return Me._kolTableAdapter
            End Get
            Set
                Me._kolTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property kl_mszTableAdapter() As kl_mszTableAdapter
            Get
                Return Me._kl_mszTableAdapter
            End Get
            Set
                Me._kl_mszTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property import_tableTableAdapter() As import_tableTableAdapter
            Get
                Return Me._import_tableTableAdapter
            End Get
            Set
                Me._import_tableTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property kl_mer_soc_zachTableAdapter() As kl_mer_soc_zachTableAdapter
            Get
                Return Me._kl_mer_soc_zachTableAdapter
            End Get
            Set
                Me._kl_mer_soc_zachTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property kl_spr_urovenTableAdapter() As kl_spr_urovenTableAdapter
            Get
                Return Me._kl_spr_urovenTableAdapter
            End Get
            Set
                Me._kl_spr_urovenTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property kl_formaTableAdapter() As kl_formaTableAdapter
            Get
                Return Me._kl_formaTableAdapter
            End Get
            Set
                Me._kl_formaTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property kl_rubricatorTableAdapter() As kl_rubricatorTableAdapter
            Get
                Return Me._kl_rubricatorTableAdapter
            End Get
            Set
                Me._kl_rubricatorTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property kl_ist_finTableAdapter() As kl_ist_finTableAdapter
            Get
                Return Me._kl_ist_finTableAdapter
            End Get
            Set
                Me._kl_ist_finTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property usersTableAdapter() As usersTableAdapter
            Get
                Return Me._usersTableAdapter
            End Get
            Set
                Me._usersTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property kl_period_predTableAdapter() As kl_period_predTableAdapter
            Get
                Return Me._kl_period_predTableAdapter
            End Get
            Set
                Me._kl_period_predTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property kl_ed_izmTableAdapter() As kl_ed_izmTableAdapter
            Get
                Return Me._kl_ed_izmTableAdapter
            End Get
            Set
                Me._kl_ed_izmTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._anketaTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._anketaTableAdapter.Connection) Is Nothing)) Then
                    Return Me._anketaTableAdapter.Connection
                End If
                If ((Not (Me._anketa_vigTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._anketa_vigTableAdapter.Connection) Is Nothing)) Then
                    Return Me._anketa_vigTableAdapter.Connection
                End If
                If ((Not (Me._postavTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._postavTableAdapter.Connection) Is Nothing)) Then
                    Return Me._postavTableAdapter.Connection
                End If
                If ((Not (Me._kolTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._kolTableAdapter.Connection) Is Nothing)) Then
                    Return Me._kolTableAdapter.Connection
                End If
                If ((Not (Me._kl_mszTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._kl_mszTableAdapter.Connection) Is Nothing)) Then
                    Return Me._kl_mszTableAdapter.Connection
                End If
                If ((Not (Me._import_tableTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._import_tableTableAdapter.Connection) Is Nothing)) Then
                    Return Me._import_tableTableAdapter.Connection
                End If
                If ((Not (Me._kl_mer_soc_zachTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._kl_mer_soc_zachTableAdapter.Connection) Is Nothing)) Then
                    Return Me._kl_mer_soc_zachTableAdapter.Connection
                End If
                If ((Not (Me._kl_spr_urovenTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._kl_spr_urovenTableAdapter.Connection) Is Nothing)) Then
                    Return Me._kl_spr_urovenTableAdapter.Connection
                End If
                If ((Not (Me._kl_formaTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._kl_formaTableAdapter.Connection) Is Nothing)) Then
                    Return Me._kl_formaTableAdapter.Connection
                End If
                If ((Not (Me._kl_rubricatorTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._kl_rubricatorTableAdapter.Connection) Is Nothing)) Then
                    Return Me._kl_rubricatorTableAdapter.Connection
                End If
                If ((Not (Me._kl_ist_finTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._kl_ist_finTableAdapter.Connection) Is Nothing)) Then
                    Return Me._kl_ist_finTableAdapter.Connection
                End If
                If ((Not (Me._usersTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._usersTableAdapter.Connection) Is Nothing)) Then
                    Return Me._usersTableAdapter.Connection
                End If
                If ((Not (Me._kl_period_predTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._kl_period_predTableAdapter.Connection) Is Nothing)) Then
                    Return Me._kl_period_predTableAdapter.Connection
                End If
                If ((Not (Me._kl_ed_izmTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._kl_ed_izmTableAdapter.Connection) Is Nothing)) Then
                    Return Me._kl_ed_izmTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property TableAdapterInstanceCount() As Integer
            Get
                Dim count As Integer = 0
                If (Not (Me._anketaTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._anketa_vigTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._postavTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._kolTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._kl_mszTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._import_tableTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._kl_mer_soc_zachTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._kl_spr_urovenTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._kl_formaTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._kl_rubricatorTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._kl_ist_finTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._usersTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._kl_period_predTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._kl_ed_izmTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                Return count
            End Get
        End Property
        
        '''<summary>
        '''Обновить все строки в порядке иерархии.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateUpdatedRows(ByVal dataSet As DataSet, ByVal allChangedRows As System.Collections.Generic.List(Of DataRow), ByVal allAddedRows As System.Collections.Generic.List(Of DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._kl_rubricatorTableAdapter) Is Nothing) Then
                Dim updatedRows() As DataRow = dataSet.kl_rubricator.Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._kl_rubricatorTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._kl_formaTableAdapter) Is Nothing) Then
                Dim updatedRows() As DataRow = dataSet.kl_forma.Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._kl_formaTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._kl_spr_urovenTableAdapter) Is Nothing) Then
                Dim updatedRows() As DataRow = dataSet.kl_spr_uroven.Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._kl_spr_urovenTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._kl_ist_finTableAdapter) Is Nothing) Then
                Dim updatedRows() As DataRow = dataSet.kl_ist_fin.Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._kl_ist_finTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._kl_ed_izmTableAdapter) Is Nothing) Then
                Dim updatedRows() As DataRow = dataSet.kl_ed_izm.Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._kl_ed_izmTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._kl_period_predTableAdapter) Is Nothing) Then
                Dim updatedRows() As DataRow = dataSet.kl_period_pred.Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._kl_period_predTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._usersTableAdapter) Is Nothing) Then
                Dim updatedRows() As DataRow = dataSet.users.Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._usersTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._kl_mer_soc_zachTableAdapter) Is Nothing) Then
                Dim updatedRows() As DataRow = dataSet.kl_mer_soc_zach.Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._kl_mer_soc_zachTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._postavTableAdapter) Is Nothing) Then
                Dim updatedRows() As DataRow = dataSet.Postav.Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._postavTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._anketa_vigTableAdapter) Is Nothing) Then
                Dim updatedRows() As DataRow = dataSet.anketa_vig.Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._anketa_vigTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._anketaTableAdapter) Is Nothing) Then
                Dim updatedRows() As DataRow = dataSet.anketa.Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._anketaTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._import_tableTableAdapter) Is Nothing) Then
                Dim updatedRows() As DataRow = dataSet.import_table.Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._import_tableTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._kl_mszTableAdapter) Is Nothing) Then
                Dim updatedRows() As DataRow = dataSet.kl_msz.Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._kl_mszTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._kolTableAdapter) Is Nothing) Then
                Dim updatedRows() As DataRow = dataSet.Kol.Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._kolTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Вставить все добавленные строки в порядке иерархии.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateInsertedRows(ByVal dataSet As DataSet, ByVal allAddedRows As System.Collections.Generic.List(Of DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._kl_rubricatorTableAdapter) Is Nothing) Then
                Dim addedRows() As DataRow = dataSet.kl_rubricator.Select(Nothing, Nothing, DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._kl_rubricatorTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._kl_formaTableAdapter) Is Nothing) Then
                Dim addedRows() As DataRow = dataSet.kl_forma.Select(Nothing, Nothing, DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._kl_formaTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._kl_spr_urovenTableAdapter) Is Nothing) Then
                Dim addedRows() As DataRow = dataSet.kl_spr_uroven.Select(Nothing, Nothing, DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._kl_spr_urovenTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._kl_ist_finTableAdapter) Is Nothing) Then
                Dim addedRows() As DataRow = dataSet.kl_ist_fin.Select(Nothing, Nothing, DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._kl_ist_finTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._kl_ed_izmTableAdapter) Is Nothing) Then
                Dim addedRows() As DataRow = dataSet.kl_ed_izm.Select(Nothing, Nothing, DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._kl_ed_izmTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._kl_period_predTableAdapter) Is Nothing) Then
                Dim addedRows() As DataRow = dataSet.kl_period_pred.Select(Nothing, Nothing, DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._kl_period_predTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._usersTableAdapter) Is Nothing) Then
                Dim addedRows() As DataRow = dataSet.users.Select(Nothing, Nothing, DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._usersTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._kl_mer_soc_zachTableAdapter) Is Nothing) Then
                Dim addedRows() As DataRow = dataSet.kl_mer_soc_zach.Select(Nothing, Nothing, DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._kl_mer_soc_zachTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._postavTableAdapter) Is Nothing) Then
                Dim addedRows() As DataRow = dataSet.Postav.Select(Nothing, Nothing, DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._postavTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._anketa_vigTableAdapter) Is Nothing) Then
                Dim addedRows() As DataRow = dataSet.anketa_vig.Select(Nothing, Nothing, DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._anketa_vigTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._anketaTableAdapter) Is Nothing) Then
                Dim addedRows() As DataRow = dataSet.anketa.Select(Nothing, Nothing, DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._anketaTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._import_tableTableAdapter) Is Nothing) Then
                Dim addedRows() As DataRow = dataSet.import_table.Select(Nothing, Nothing, DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._import_tableTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._kl_mszTableAdapter) Is Nothing) Then
                Dim addedRows() As DataRow = dataSet.kl_msz.Select(Nothing, Nothing, DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._kl_mszTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._kolTableAdapter) Is Nothing) Then
                Dim addedRows() As DataRow = dataSet.Kol.Select(Nothing, Nothing, DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._kolTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Удалить все удаленные строки в порядке иерархии.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateDeletedRows(ByVal dataSet As DataSet, ByVal allChangedRows As System.Collections.Generic.List(Of DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._kolTableAdapter) Is Nothing) Then
                Dim deletedRows() As DataRow = dataSet.Kol.Select(Nothing, Nothing, DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._kolTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            
            If (Not (Me._kl_mszTableAdapter) Is Nothing) Then
                Dim deletedRows() As DataRow = dataSet.kl_msz.Select(Nothing, Nothing, DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._kl_mszTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            
            If (Not (Me._import_tableTableAdapter) Is Nothing) Then
                Dim deletedRows() As DataRow = dataSet.import_table.Select(Nothing, Nothing, DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._import_tableTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            
            If (Not (Me._anketaTableAdapter) Is Nothing) Then
                Dim deletedRows() As DataRow = dataSet.anketa.Select(Nothing, Nothing, DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._anketaTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            
            If (Not (Me._anketa_vigTableAdapter) Is Nothing) Then
                Dim deletedRows() As DataRow = dataSet.anketa_vig.Select(Nothing, Nothing, DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._anketa_vigTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            
            If (Not (Me._postavTableAdapter) Is Nothing) Then
                Dim deletedRows() As DataRow = dataSet.Postav.Select(Nothing, Nothing, DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._postavTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            
            If (Not (Me._kl_mer_soc_zachTableAdapter) Is Nothing) Then
                Dim deletedRows() As DataRow = dataSet.kl_mer_soc_zach.Select(Nothing, Nothing, DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._kl_mer_soc_zachTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            
            If (Not (Me._usersTableAdapter) Is Nothing) Then
                Dim deletedRows() As DataRow = dataSet.users.Select(Nothing, Nothing, DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._usersTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            
            If (Not (Me._kl_period_predTableAdapter) Is Nothing) Then
                Dim deletedRows() As DataRow = dataSet.kl_period_pred.Select(Nothing, Nothing, DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._kl_period_predTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            
            If (Not (Me._kl_ed_izmTableAdapter) Is Nothing) Then
                Dim deletedRows() As DataRow = dataSet.kl_ed_izm.Select(Nothing, Nothing, DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._kl_ed_izmTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            
            If (Not (Me._kl_ist_finTableAdapter) Is Nothing) Then
                Dim deletedRows() As DataRow = dataSet.kl_ist_fin.Select(Nothing, Nothing, DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._kl_ist_finTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            
            If (Not (Me._kl_spr_urovenTableAdapter) Is Nothing) Then
                Dim deletedRows() As DataRow = dataSet.kl_spr_uroven.Select(Nothing, Nothing, DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._kl_spr_urovenTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            
            If (Not (Me._kl_formaTableAdapter) Is Nothing) Then
                Dim deletedRows() As DataRow = dataSet.kl_forma.Select(Nothing, Nothing, DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._kl_formaTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            
            If (Not (Me._kl_rubricatorTableAdapter) Is Nothing) Then
                Dim deletedRows() As DataRow = dataSet.kl_rubricator.Select(Nothing, Nothing, DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._kl_rubricatorTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            
            Return result
        End Function
        
        '''<summary>
        '''Действительный способ обновления неверно обновляет параметр self-reference rows.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function GetRealUpdatedRows(ByVal updatedRows() As DataRow, ByVal allAddedRows As System.Collections.Generic.List(Of DataRow)) As DataRow()
            If ((updatedRows Is Nothing)  _
                        OrElse (updatedRows.Length < 1)) Then
                Return updatedRows
            End If
            If ((allAddedRows Is Nothing)  _
                        OrElse (allAddedRows.Count < 1)) Then
                Return updatedRows
            End If
            Dim realUpdatedRows As System.Collections.Generic.List(Of DataRow) = New System.Collections.Generic.List(Of DataRow)
            Dim i As Integer = 0
            Do While (i < updatedRows.Length)
                Dim row As DataRow = updatedRows(i)
                If (allAddedRows.Contains(row) = false) Then
                    realUpdatedRows.Add(row)
                End If
                i = (i + 1)
            Loop
            Return realUpdatedRows.ToArray
        End Function
        
        '''<summary>
        '''Обновить все измененные строки в DataSet.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As DataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            If ((Not (Me._anketaTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._anketaTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("Все адаптеры таблицы, управляемые диспетчером адаптера таблицы TableAdapterManager, д"& _ 
                        "олжны использовать одинаковую строку подключения.")
            End If
            If ((Not (Me._anketa_vigTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._anketa_vigTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("Все адаптеры таблицы, управляемые диспетчером адаптера таблицы TableAdapterManager, д"& _ 
                        "олжны использовать одинаковую строку подключения.")
            End If
            If ((Not (Me._postavTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._postavTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("Все адаптеры таблицы, управляемые диспетчером адаптера таблицы TableAdapterManager, д"& _ 
                        "олжны использовать одинаковую строку подключения.")
            End If
            If ((Not (Me._kolTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._kolTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("Все адаптеры таблицы, управляемые диспетчером адаптера таблицы TableAdapterManager, д"& _ 
                        "олжны использовать одинаковую строку подключения.")
            End If
            If ((Not (Me._kl_mszTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._kl_mszTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("Все адаптеры таблицы, управляемые диспетчером адаптера таблицы TableAdapterManager, д"& _ 
                        "олжны использовать одинаковую строку подключения.")
            End If
            If ((Not (Me._import_tableTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._import_tableTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("Все адаптеры таблицы, управляемые диспетчером адаптера таблицы TableAdapterManager, д"& _ 
                        "олжны использовать одинаковую строку подключения.")
            End If
            If ((Not (Me._kl_mer_soc_zachTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._kl_mer_soc_zachTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("Все адаптеры таблицы, управляемые диспетчером адаптера таблицы TableAdapterManager, д"& _ 
                        "олжны использовать одинаковую строку подключения.")
            End If
            If ((Not (Me._kl_spr_urovenTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._kl_spr_urovenTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("Все адаптеры таблицы, управляемые диспетчером адаптера таблицы TableAdapterManager, д"& _ 
                        "олжны использовать одинаковую строку подключения.")
            End If
            If ((Not (Me._kl_formaTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._kl_formaTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("Все адаптеры таблицы, управляемые диспетчером адаптера таблицы TableAdapterManager, д"& _ 
                        "олжны использовать одинаковую строку подключения.")
            End If
            If ((Not (Me._kl_rubricatorTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._kl_rubricatorTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("Все адаптеры таблицы, управляемые диспетчером адаптера таблицы TableAdapterManager, д"& _ 
                        "олжны использовать одинаковую строку подключения.")
            End If
            If ((Not (Me._kl_ist_finTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._kl_ist_finTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("Все адаптеры таблицы, управляемые диспетчером адаптера таблицы TableAdapterManager, д"& _ 
                        "олжны использовать одинаковую строку подключения.")
            End If
            If ((Not (Me._usersTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._usersTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("Все адаптеры таблицы, управляемые диспетчером адаптера таблицы TableAdapterManager, д"& _ 
                        "олжны использовать одинаковую строку подключения.")
            End If
            If ((Not (Me._kl_period_predTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._kl_period_predTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("Все адаптеры таблицы, управляемые диспетчером адаптера таблицы TableAdapterManager, д"& _ 
                        "олжны использовать одинаковую строку подключения.")
            End If
            If ((Not (Me._kl_ed_izmTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._kl_ed_izmTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("Все адаптеры таблицы, управляемые диспетчером адаптера таблицы TableAdapterManager, д"& _ 
                        "олжны использовать одинаковую строку подключения.")
            End If
            Dim workConnection As System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New System.ApplicationException("TableAdapterManager не содержит сведений о подключении. Укажите для каждого адаптера "& _ 
                        "таблицы TableAdapterManager допустимый экземпляр адаптера таблицы.")
            End If
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And System.Data.ConnectionState.Broken)  _
                        = System.Data.ConnectionState.Broken) Then
                workConnection.Close
            End If
            If (workConnection.State = System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As System.Data.IDbTransaction = workConnection.BeginTransaction
            If (workTransaction Is Nothing) Then
                Throw New System.ApplicationException("Не удается начать транзакцию. Текущее соединение данных не поддерживает транзакции или "& _ 
                        "текущее состояние не позволяет начать транзакцию.")
            End If
            Dim allChangedRows As System.Collections.Generic.List(Of DataRow) = New System.Collections.Generic.List(Of DataRow)
            Dim allAddedRows As System.Collections.Generic.List(Of DataRow) = New System.Collections.Generic.List(Of DataRow)
            Dim adaptersWithAcceptChangesDuringUpdate As System.Collections.Generic.List(Of System.Data.Common.DataAdapter) = New System.Collections.Generic.List(Of System.Data.Common.DataAdapter)
            Dim revertConnections As System.Collections.Generic.Dictionary(Of Object, System.Data.IDbConnection) = New System.Collections.Generic.Dictionary(Of Object, System.Data.IDbConnection)
            Dim result As Integer = 0
            Dim backupDataSet As System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New System.Data.DataSet
                backupDataSet.Merge(dataSet)
            End If
            Try 
                '---- Подготовка к обновлению ----
                If (Not (Me._anketaTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._anketaTableAdapter, Me._anketaTableAdapter.Connection)
                    Me._anketaTableAdapter.Connection = CType(workConnection,Devart.Data.SQLite.SQLiteConnection)
                    Me._anketaTableAdapter.Transaction = CType(workTransaction,System.Data.Common.DbTransaction)
                    If Me._anketaTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._anketaTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._anketaTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._anketa_vigTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._anketa_vigTableAdapter, Me._anketa_vigTableAdapter.Connection)
                    Me._anketa_vigTableAdapter.Connection = CType(workConnection,Devart.Data.SQLite.SQLiteConnection)
                    Me._anketa_vigTableAdapter.Transaction = CType(workTransaction,System.Data.Common.DbTransaction)
                    If Me._anketa_vigTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._anketa_vigTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._anketa_vigTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._postavTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._postavTableAdapter, Me._postavTableAdapter.Connection)
                    Me._postavTableAdapter.Connection = CType(workConnection,Devart.Data.SQLite.SQLiteConnection)
                    Me._postavTableAdapter.Transaction = CType(workTransaction,System.Data.Common.DbTransaction)
                    If Me._postavTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._postavTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._postavTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._kolTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._kolTableAdapter, Me._kolTableAdapter.Connection)
                    Me._kolTableAdapter.Connection = CType(workConnection,Devart.Data.SQLite.SQLiteConnection)
                    Me._kolTableAdapter.Transaction = CType(workTransaction,System.Data.Common.DbTransaction)
                    If Me._kolTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._kolTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._kolTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._kl_mszTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._kl_mszTableAdapter, Me._kl_mszTableAdapter.Connection)
                    Me._kl_mszTableAdapter.Connection = CType(workConnection,Devart.Data.SQLite.SQLiteConnection)
                    Me._kl_mszTableAdapter.Transaction = CType(workTransaction,System.Data.Common.DbTransaction)
                    If Me._kl_mszTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._kl_mszTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._kl_mszTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._import_tableTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._import_tableTableAdapter, Me._import_tableTableAdapter.Connection)
                    Me._import_tableTableAdapter.Connection = CType(workConnection,Devart.Data.SQLite.SQLiteConnection)
                    Me._import_tableTableAdapter.Transaction = CType(workTransaction,System.Data.Common.DbTransaction)
                    If Me._import_tableTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._import_tableTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._import_tableTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._kl_mer_soc_zachTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._kl_mer_soc_zachTableAdapter, Me._kl_mer_soc_zachTableAdapter.Connection)
                    Me._kl_mer_soc_zachTableAdapter.Connection = CType(workConnection,Devart.Data.SQLite.SQLiteConnection)
                    Me._kl_mer_soc_zachTableAdapter.Transaction = CType(workTransaction,System.Data.Common.DbTransaction)
                    If Me._kl_mer_soc_zachTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._kl_mer_soc_zachTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._kl_mer_soc_zachTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._kl_spr_urovenTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._kl_spr_urovenTableAdapter, Me._kl_spr_urovenTableAdapter.Connection)
                    Me._kl_spr_urovenTableAdapter.Connection = CType(workConnection,Devart.Data.SQLite.SQLiteConnection)
                    Me._kl_spr_urovenTableAdapter.Transaction = CType(workTransaction,System.Data.Common.DbTransaction)
                    If Me._kl_spr_urovenTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._kl_spr_urovenTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._kl_spr_urovenTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._kl_formaTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._kl_formaTableAdapter, Me._kl_formaTableAdapter.Connection)
                    Me._kl_formaTableAdapter.Connection = CType(workConnection,Devart.Data.SQLite.SQLiteConnection)
                    Me._kl_formaTableAdapter.Transaction = CType(workTransaction,System.Data.Common.DbTransaction)
                    If Me._kl_formaTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._kl_formaTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._kl_formaTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._kl_rubricatorTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._kl_rubricatorTableAdapter, Me._kl_rubricatorTableAdapter.Connection)
                    Me._kl_rubricatorTableAdapter.Connection = CType(workConnection,Devart.Data.SQLite.SQLiteConnection)
                    Me._kl_rubricatorTableAdapter.Transaction = CType(workTransaction,System.Data.Common.DbTransaction)
                    If Me._kl_rubricatorTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._kl_rubricatorTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._kl_rubricatorTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._kl_ist_finTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._kl_ist_finTableAdapter, Me._kl_ist_finTableAdapter.Connection)
                    Me._kl_ist_finTableAdapter.Connection = CType(workConnection,Devart.Data.SQLite.SQLiteConnection)
                    Me._kl_ist_finTableAdapter.Transaction = CType(workTransaction,System.Data.Common.DbTransaction)
                    If Me._kl_ist_finTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._kl_ist_finTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._kl_ist_finTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._usersTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._usersTableAdapter, Me._usersTableAdapter.Connection)
                    Me._usersTableAdapter.Connection = CType(workConnection,Devart.Data.SQLite.SQLiteConnection)
                    Me._usersTableAdapter.Transaction = CType(workTransaction,System.Data.Common.DbTransaction)
                    If Me._usersTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._usersTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._usersTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._kl_period_predTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._kl_period_predTableAdapter, Me._kl_period_predTableAdapter.Connection)
                    Me._kl_period_predTableAdapter.Connection = CType(workConnection,Devart.Data.SQLite.SQLiteConnection)
                    Me._kl_period_predTableAdapter.Transaction = CType(workTransaction,System.Data.Common.DbTransaction)
                    If Me._kl_period_predTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._kl_period_predTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._kl_period_predTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._kl_ed_izmTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._kl_ed_izmTableAdapter, Me._kl_ed_izmTableAdapter.Connection)
                    Me._kl_ed_izmTableAdapter.Connection = CType(workConnection,Devart.Data.SQLite.SQLiteConnection)
                    Me._kl_ed_izmTableAdapter.Transaction = CType(workTransaction,System.Data.Common.DbTransaction)
                    If Me._kl_ed_izmTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._kl_ed_izmTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._kl_ed_izmTableAdapter.Adapter)
                    End If
                End If
                '---- Обновление в порядке иерархии. ----
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                Else
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                End If
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
                '---- Обновление завершено ----
                workTransaction.Commit
                If (0 < allAddedRows.Count) Then
                    Dim rows((allAddedRows.Count) - 1) As DataRow
                    allAddedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
                If (0 < allChangedRows.Count) Then
                    Dim rows((allChangedRows.Count) - 1) As DataRow
                    allChangedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
            Catch ex As System.Exception
                workTransaction.Rollback
                '---- Обнаружена исключительная ситуация, выполнен откат транзакции ----
                If Me.BackupDataSetBeforeUpdate Then
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                Else
                    If (0 < allAddedRows.Count) Then
                        Dim rows((allAddedRows.Count) - 1) As DataRow
                        allAddedRows.CopyTo(rows)
                        Dim i As Integer = 0
                        Do While (i < rows.Length)
                            Dim row As DataRow = rows(i)
                            row.AcceptChanges
                            row.SetAdded
                            i = (i + 1)
                        Loop
                    End If
                End If
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me._anketaTableAdapter) Is Nothing) Then
                    Me._anketaTableAdapter.Connection = CType(revertConnections(Me._anketaTableAdapter),Devart.Data.SQLite.SQLiteConnection)
                    Me._anketaTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._anketa_vigTableAdapter) Is Nothing) Then
                    Me._anketa_vigTableAdapter.Connection = CType(revertConnections(Me._anketa_vigTableAdapter),Devart.Data.SQLite.SQLiteConnection)
                    Me._anketa_vigTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._postavTableAdapter) Is Nothing) Then
                    Me._postavTableAdapter.Connection = CType(revertConnections(Me._postavTableAdapter),Devart.Data.SQLite.SQLiteConnection)
                    Me._postavTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._kolTableAdapter) Is Nothing) Then
                    Me._kolTableAdapter.Connection = CType(revertConnections(Me._kolTableAdapter),Devart.Data.SQLite.SQLiteConnection)
                    Me._kolTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._kl_mszTableAdapter) Is Nothing) Then
                    Me._kl_mszTableAdapter.Connection = CType(revertConnections(Me._kl_mszTableAdapter),Devart.Data.SQLite.SQLiteConnection)
                    Me._kl_mszTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._import_tableTableAdapter) Is Nothing) Then
                    Me._import_tableTableAdapter.Connection = CType(revertConnections(Me._import_tableTableAdapter),Devart.Data.SQLite.SQLiteConnection)
                    Me._import_tableTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._kl_mer_soc_zachTableAdapter) Is Nothing) Then
                    Me._kl_mer_soc_zachTableAdapter.Connection = CType(revertConnections(Me._kl_mer_soc_zachTableAdapter),Devart.Data.SQLite.SQLiteConnection)
                    Me._kl_mer_soc_zachTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._kl_spr_urovenTableAdapter) Is Nothing) Then
                    Me._kl_spr_urovenTableAdapter.Connection = CType(revertConnections(Me._kl_spr_urovenTableAdapter),Devart.Data.SQLite.SQLiteConnection)
                    Me._kl_spr_urovenTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._kl_formaTableAdapter) Is Nothing) Then
                    Me._kl_formaTableAdapter.Connection = CType(revertConnections(Me._kl_formaTableAdapter),Devart.Data.SQLite.SQLiteConnection)
                    Me._kl_formaTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._kl_rubricatorTableAdapter) Is Nothing) Then
                    Me._kl_rubricatorTableAdapter.Connection = CType(revertConnections(Me._kl_rubricatorTableAdapter),Devart.Data.SQLite.SQLiteConnection)
                    Me._kl_rubricatorTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._kl_ist_finTableAdapter) Is Nothing) Then
                    Me._kl_ist_finTableAdapter.Connection = CType(revertConnections(Me._kl_ist_finTableAdapter),Devart.Data.SQLite.SQLiteConnection)
                    Me._kl_ist_finTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._usersTableAdapter) Is Nothing) Then
                    Me._usersTableAdapter.Connection = CType(revertConnections(Me._usersTableAdapter),Devart.Data.SQLite.SQLiteConnection)
                    Me._usersTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._kl_period_predTableAdapter) Is Nothing) Then
                    Me._kl_period_predTableAdapter.Connection = CType(revertConnections(Me._kl_period_predTableAdapter),Devart.Data.SQLite.SQLiteConnection)
                    Me._kl_period_predTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._kl_ed_izmTableAdapter) Is Nothing) Then
                    Me._kl_ed_izmTableAdapter.Connection = CType(revertConnections(Me._kl_ed_izmTableAdapter),Devart.Data.SQLite.SQLiteConnection)
                    Me._kl_ed_izmTableAdapter.Transaction = Nothing
                End If
                If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
                    Dim adapters((adaptersWithAcceptChangesDuringUpdate.Count) - 1) As System.Data.Common.DataAdapter
                    adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
                    Dim i As Integer = 0
                    Do While (i < adapters.Length)
                        Dim adapter As System.Data.Common.DataAdapter = adapters(i)
                        adapter.AcceptChangesDuringUpdate = true
                        i = (i + 1)
                    Loop
                End If
            End Try
            Return result
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overridable Sub SortSelfReferenceRows(ByVal rows() As DataRow, ByVal relation As DataRelation, ByVal childFirst As Boolean)
            Array.Sort(Of DataRow)(rows, New SelfReferenceComparer(relation, childFirst))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overridable Function MatchTableAdapterConnection(ByVal inputConnection As System.Data.IDbConnection) As Boolean
            If (Not (Me._connection) Is Nothing) Then
                Return true
            End If
            If ((Me.Connection Is Nothing)  _
                        OrElse (inputConnection Is Nothing)) Then
                Return true
            End If
            If String.Equals(Me.Connection.ConnectionString, inputConnection.ConnectionString, System.StringComparison.Ordinal) Then
                Return true
            End If
            Return false
        End Function
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
        
        '''<summary>
        '''Используется для сортировки self-reference limit строк в правильном порядке обновления.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Class SelfReferenceComparer
            Inherits Object
            Implements System.Collections.Generic.IComparer(Of DataRow)
            
            Private _relation As DataRelation
            
            Private _childFirst As Integer
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Friend Sub New(ByVal relation As DataRelation, ByVal childFirst As Boolean)
                MyBase.New
                Me._relation = relation
                If childFirst Then
                    Me._childFirst = -1
                Else
                    Me._childFirst = 1
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Private Function GetRoot(ByVal row As DataRow, ByRef distance As Integer) As DataRow
                Dim root As DataRow = row
                distance = 0
                
                Dim traversedRows As System.Collections.Generic.IDictionary(Of DataRow, DataRow) = New System.Collections.Generic.Dictionary(Of DataRow, DataRow)
                traversedRows(row) = row
                
                Dim parent As DataRow = row.GetParentRow(Me._relation, DataRowVersion.[Default])
                
                Do While ((Not (parent) Is Nothing)  _
                            AndAlso (traversedRows.ContainsKey(parent) = false))
                    distance = (distance + 1)
                    root = parent
                    traversedRows(parent) = parent
                    parent = parent.GetParentRow(Me._relation, DataRowVersion.[Default])
                Loop
                
                If (distance = 0) Then
                    traversedRows.Clear
                    traversedRows(row) = row
                    parent = row.GetParentRow(Me._relation, DataRowVersion.Original)
                    
                    Do While ((Not (parent) Is Nothing)  _
                                AndAlso (traversedRows.ContainsKey(parent) = false))
                        distance = (distance + 1)
                        root = parent
                        traversedRows(parent) = parent
                        parent = parent.GetParentRow(Me._relation, DataRowVersion.Original)
                    Loop
                End If
                
                Return root
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function Compare(ByVal row1 As DataRow, ByVal row2 As DataRow) As Integer Implements System.Collections.Generic.IComparer(Of DataRow).Compare
                If Object.ReferenceEquals(row1, row2) Then
                    Return 0
                End If
                If (row1 Is Nothing) Then
                    Return -1
                End If
                If (row2 Is Nothing) Then
                    Return 1
                End If
                
                Dim distance1 As Integer = 0
                Dim root1 As DataRow = Me.GetRoot(row1, distance1)
                
                Dim distance2 As Integer = 0
                Dim root2 As DataRow = Me.GetRoot(row2, distance2)
                
                If Object.ReferenceEquals(root1, root2) Then
                    Return (Me._childFirst * distance1.CompareTo(distance2))
                Else
                    If (root1.Table.Rows.IndexOf(root1) < root2.Table.Rows.IndexOf(root2)) Then
                        Return -1
                    Else
                        Return 1
                    End If
                End If
            End Function
        End Class
    End Class
End Namespace
