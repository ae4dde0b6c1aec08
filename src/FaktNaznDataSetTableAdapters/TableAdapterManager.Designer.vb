Namespace FaktNaznDataSetTableAdapters
    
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
        
        Private _docTableAdapter As docTableAdapter
        
        Private _lOC_CATEGORYTableAdapter As LOC_CATEGORYTableAdapter
        
        Private _lOC_KL_MSZTableAdapter As LOC_KL_MSZTableAdapter
        
        Private _postavTableAdapter As PostavTableAdapter
        
        Private _kl_formaTableAdapter As kl_formaTableAdapter
        
        Private _reasonViewTableAdapter As ReasonViewTableAdapter
        
        Private _fakt_naznTableAdapter As Fakt_naznTableAdapter
        
        Private _recipientTableAdapter As recipientTableAdapter
        
        Private _reasonTableAdapter As reasonTableAdapter
        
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
        Public Property docTableAdapter() As docTableAdapter
            Get
                Return Me._docTableAdapter
            End Get
            Set
                Me._docTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property LOC_CATEGORYTableAdapter() As LOC_CATEGORYTableAdapter
            Get
                Return Me._lOC_CATEGORYTableAdapter
            End Get
            Set
                Me._lOC_CATEGORYTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property LOC_KL_MSZTableAdapter() As LOC_KL_MSZTableAdapter
            Get
                Return Me._lOC_KL_MSZTableAdapter
            End Get
            Set
                Me._lOC_KL_MSZTableAdapter = value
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
        Public Property ReasonViewTableAdapter() As ReasonViewTableAdapter
            Get
                Return Me._reasonViewTableAdapter
            End Get
            Set
                Me._reasonViewTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Fakt_naznTableAdapter() As Fakt_naznTableAdapter
            Get
                Return Me._fakt_naznTableAdapter
            End Get
            Set
                Me._fakt_naznTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property recipientTableAdapter() As recipientTableAdapter
            Get
                Return Me._recipientTableAdapter
            End Get
            Set
                Me._recipientTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property reasonTableAdapter() As reasonTableAdapter
            Get
                Return Me._reasonTableAdapter
            End Get
            Set
                Me._reasonTableAdapter = value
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
                If ((Not (Me._docTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._docTableAdapter.Connection) Is Nothing)) Then
                    Return Me._docTableAdapter.Connection
                End If
                If ((Not (Me._lOC_CATEGORYTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._lOC_CATEGORYTableAdapter.Connection) Is Nothing)) Then
                    Return Me._lOC_CATEGORYTableAdapter.Connection
                End If
                If ((Not (Me._lOC_KL_MSZTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._lOC_KL_MSZTableAdapter.Connection) Is Nothing)) Then
                    Return Me._lOC_KL_MSZTableAdapter.Connection
                End If
                If ((Not (Me._postavTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._postavTableAdapter.Connection) Is Nothing)) Then
                    Return Me._postavTableAdapter.Connection
                End If
                If ((Not (Me._kl_formaTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._kl_formaTableAdapter.Connection) Is Nothing)) Then
                    Return Me._kl_formaTableAdapter.Connection
                End If
                If ((Not (Me._reasonViewTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._reasonViewTableAdapter.Connection) Is Nothing)) Then
                    Return Me._reasonViewTableAdapter.Connection
                End If
                If ((Not (Me._fakt_naznTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._fakt_naznTableAdapter.Connection) Is Nothing)) Then
                    Return Me._fakt_naznTableAdapter.Connection
                End If
                If ((Not (Me._recipientTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._recipientTableAdapter.Connection) Is Nothing)) Then
                    Return Me._recipientTableAdapter.Connection
                End If
                If ((Not (Me._reasonTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._reasonTableAdapter.Connection) Is Nothing)) Then
                    Return Me._reasonTableAdapter.Connection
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
                If (Not (Me._docTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._lOC_CATEGORYTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._lOC_KL_MSZTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._postavTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._kl_formaTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._reasonViewTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._fakt_naznTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._recipientTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._reasonTableAdapter) Is Nothing) Then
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
        Private Function UpdateUpdatedRows(ByVal dataSet As FaktNaznDataSet, ByVal allChangedRows As System.Collections.Generic.List(Of DataRow), ByVal allAddedRows As System.Collections.Generic.List(Of DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._fakt_naznTableAdapter) Is Nothing) Then
                Dim updatedRows() As DataRow = dataSet.Fakt_nazn.Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._fakt_naznTableAdapter.Update(updatedRows))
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
            If (Not (Me._docTableAdapter) Is Nothing) Then
                Dim updatedRows() As DataRow = dataSet.doc.Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._docTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._lOC_CATEGORYTableAdapter) Is Nothing) Then
                Dim updatedRows() As DataRow = dataSet.LOC_CATEGORY.Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._lOC_CATEGORYTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._lOC_KL_MSZTableAdapter) Is Nothing) Then
                Dim updatedRows() As DataRow = dataSet.LOC_KL_MSZ.Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._lOC_KL_MSZTableAdapter.Update(updatedRows))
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
            If (Not (Me._kl_formaTableAdapter) Is Nothing) Then
                Dim updatedRows() As DataRow = dataSet.kl_forma.Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._kl_formaTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._reasonViewTableAdapter) Is Nothing) Then
                Dim updatedRows() As DataRow = dataSet.ReasonView.Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._reasonViewTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._recipientTableAdapter) Is Nothing) Then
                Dim updatedRows() As DataRow = dataSet.recipient.Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._recipientTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._reasonTableAdapter) Is Nothing) Then
                Dim updatedRows() As DataRow = dataSet.reason.Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._reasonTableAdapter.Update(updatedRows))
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
        Private Function UpdateInsertedRows(ByVal dataSet As FaktNaznDataSet, ByVal allAddedRows As System.Collections.Generic.List(Of DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._fakt_naznTableAdapter) Is Nothing) Then
                Dim addedRows() As DataRow = dataSet.Fakt_nazn.Select(Nothing, Nothing, DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._fakt_naznTableAdapter.Update(addedRows))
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
            If (Not (Me._docTableAdapter) Is Nothing) Then
                Dim addedRows() As DataRow = dataSet.doc.Select(Nothing, Nothing, DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._docTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._lOC_CATEGORYTableAdapter) Is Nothing) Then
                Dim addedRows() As DataRow = dataSet.LOC_CATEGORY.Select(Nothing, Nothing, DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._lOC_CATEGORYTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._lOC_KL_MSZTableAdapter) Is Nothing) Then
                Dim addedRows() As DataRow = dataSet.LOC_KL_MSZ.Select(Nothing, Nothing, DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._lOC_KL_MSZTableAdapter.Update(addedRows))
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
            If (Not (Me._kl_formaTableAdapter) Is Nothing) Then
                Dim addedRows() As DataRow = dataSet.kl_forma.Select(Nothing, Nothing, DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._kl_formaTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._reasonViewTableAdapter) Is Nothing) Then
                Dim addedRows() As DataRow = dataSet.ReasonView.Select(Nothing, Nothing, DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._reasonViewTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._recipientTableAdapter) Is Nothing) Then
                Dim addedRows() As DataRow = dataSet.recipient.Select(Nothing, Nothing, DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._recipientTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._reasonTableAdapter) Is Nothing) Then
                Dim addedRows() As DataRow = dataSet.reason.Select(Nothing, Nothing, DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._reasonTableAdapter.Update(addedRows))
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
        Private Function UpdateDeletedRows(ByVal dataSet As FaktNaznDataSet, ByVal allChangedRows As System.Collections.Generic.List(Of DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._reasonTableAdapter) Is Nothing) Then
                Dim deletedRows() As DataRow = dataSet.reason.Select(Nothing, Nothing, DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._reasonTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            
            If (Not (Me._recipientTableAdapter) Is Nothing) Then
                Dim deletedRows() As DataRow = dataSet.recipient.Select(Nothing, Nothing, DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._recipientTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            
            If (Not (Me._reasonViewTableAdapter) Is Nothing) Then
                Dim deletedRows() As DataRow = dataSet.ReasonView.Select(Nothing, Nothing, DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._reasonViewTableAdapter.Update(deletedRows))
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
            
            If (Not (Me._postavTableAdapter) Is Nothing) Then
                Dim deletedRows() As DataRow = dataSet.Postav.Select(Nothing, Nothing, DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._postavTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            
            If (Not (Me._lOC_KL_MSZTableAdapter) Is Nothing) Then
                Dim deletedRows() As DataRow = dataSet.LOC_KL_MSZ.Select(Nothing, Nothing, DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._lOC_KL_MSZTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            
            If (Not (Me._lOC_CATEGORYTableAdapter) Is Nothing) Then
                Dim deletedRows() As DataRow = dataSet.LOC_CATEGORY.Select(Nothing, Nothing, DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._lOC_CATEGORYTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            
            If (Not (Me._docTableAdapter) Is Nothing) Then
                Dim deletedRows() As DataRow = dataSet.doc.Select(Nothing, Nothing, DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._docTableAdapter.Update(deletedRows))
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
            
            If (Not (Me._fakt_naznTableAdapter) Is Nothing) Then
                Dim deletedRows() As DataRow = dataSet.Fakt_nazn.Select(Nothing, Nothing, DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._fakt_naznTableAdapter.Update(deletedRows))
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
        Public Overridable Function UpdateAll(ByVal dataSet As FaktNaznDataSet) As Integer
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
            If ((Not (Me._docTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._docTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("Все адаптеры таблицы, управляемые диспетчером адаптера таблицы TableAdapterManager, д"& _ 
                        "олжны использовать одинаковую строку подключения.")
            End If
            If ((Not (Me._lOC_CATEGORYTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._lOC_CATEGORYTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("Все адаптеры таблицы, управляемые диспетчером адаптера таблицы TableAdapterManager, д"& _ 
                        "олжны использовать одинаковую строку подключения.")
            End If
            If ((Not (Me._lOC_KL_MSZTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._lOC_KL_MSZTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("Все адаптеры таблицы, управляемые диспетчером адаптера таблицы TableAdapterManager, д"& _ 
                        "олжны использовать одинаковую строку подключения.")
            End If
            If ((Not (Me._postavTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._postavTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("Все адаптеры таблицы, управляемые диспетчером адаптера таблицы TableAdapterManager, д"& _ 
                        "олжны использовать одинаковую строку подключения.")
            End If
            If ((Not (Me._kl_formaTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._kl_formaTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("Все адаптеры таблицы, управляемые диспетчером адаптера таблицы TableAdapterManager, д"& _ 
                        "олжны использовать одинаковую строку подключения.")
            End If
            If ((Not (Me._reasonViewTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._reasonViewTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("Все адаптеры таблицы, управляемые диспетчером адаптера таблицы TableAdapterManager, д"& _ 
                        "олжны использовать одинаковую строку подключения.")
            End If
            If ((Not (Me._fakt_naznTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._fakt_naznTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("Все адаптеры таблицы, управляемые диспетчером адаптера таблицы TableAdapterManager, д"& _ 
                        "олжны использовать одинаковую строку подключения.")
            End If
            If ((Not (Me._recipientTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._recipientTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("Все адаптеры таблицы, управляемые диспетчером адаптера таблицы TableAdapterManager, д"& _ 
                        "олжны использовать одинаковую строку подключения.")
            End If
            If ((Not (Me._reasonTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._reasonTableAdapter.Connection) = false)) Then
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
                If (Not (Me._docTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._docTableAdapter, Me._docTableAdapter.Connection)
                    Me._docTableAdapter.Connection = CType(workConnection,Devart.Data.SQLite.SQLiteConnection)
                    Me._docTableAdapter.Transaction = CType(workTransaction,System.Data.Common.DbTransaction)
                    If Me._docTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._docTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._docTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._lOC_CATEGORYTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._lOC_CATEGORYTableAdapter, Me._lOC_CATEGORYTableAdapter.Connection)
                    Me._lOC_CATEGORYTableAdapter.Connection = CType(workConnection,Devart.Data.SQLite.SQLiteConnection)
                    Me._lOC_CATEGORYTableAdapter.Transaction = CType(workTransaction,System.Data.Common.DbTransaction)
                    If Me._lOC_CATEGORYTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._lOC_CATEGORYTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._lOC_CATEGORYTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._lOC_KL_MSZTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._lOC_KL_MSZTableAdapter, Me._lOC_KL_MSZTableAdapter.Connection)
                    Me._lOC_KL_MSZTableAdapter.Connection = CType(workConnection,Devart.Data.SQLite.SQLiteConnection)
                    Me._lOC_KL_MSZTableAdapter.Transaction = CType(workTransaction,System.Data.Common.DbTransaction)
                    If Me._lOC_KL_MSZTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._lOC_KL_MSZTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._lOC_KL_MSZTableAdapter.Adapter)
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
                If (Not (Me._kl_formaTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._kl_formaTableAdapter, Me._kl_formaTableAdapter.Connection)
                    Me._kl_formaTableAdapter.Connection = CType(workConnection,Devart.Data.SQLite.SQLiteConnection)
                    Me._kl_formaTableAdapter.Transaction = CType(workTransaction,System.Data.Common.DbTransaction)
                    If Me._kl_formaTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._kl_formaTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._kl_formaTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._reasonViewTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._reasonViewTableAdapter, Me._reasonViewTableAdapter.Connection)
                    Me._reasonViewTableAdapter.Connection = CType(workConnection,Devart.Data.SQLite.SQLiteConnection)
                    Me._reasonViewTableAdapter.Transaction = CType(workTransaction,System.Data.Common.DbTransaction)
                    If Me._reasonViewTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._reasonViewTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._reasonViewTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._fakt_naznTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._fakt_naznTableAdapter, Me._fakt_naznTableAdapter.Connection)
                    Me._fakt_naznTableAdapter.Connection = CType(workConnection,Devart.Data.SQLite.SQLiteConnection)
                    Me._fakt_naznTableAdapter.Transaction = CType(workTransaction,System.Data.Common.DbTransaction)
                    If Me._fakt_naznTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._fakt_naznTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._fakt_naznTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._recipientTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._recipientTableAdapter, Me._recipientTableAdapter.Connection)
                    Me._recipientTableAdapter.Connection = CType(workConnection,Devart.Data.SQLite.SQLiteConnection)
                    Me._recipientTableAdapter.Transaction = CType(workTransaction,System.Data.Common.DbTransaction)
                    If Me._recipientTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._recipientTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._recipientTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._reasonTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._reasonTableAdapter, Me._reasonTableAdapter.Connection)
                    Me._reasonTableAdapter.Connection = CType(workConnection,Devart.Data.SQLite.SQLiteConnection)
                    Me._reasonTableAdapter.Transaction = CType(workTransaction,System.Data.Common.DbTransaction)
                    If Me._reasonTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._reasonTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._reasonTableAdapter.Adapter)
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
                If (Not (Me._docTableAdapter) Is Nothing) Then
                    Me._docTableAdapter.Connection = CType(revertConnections(Me._docTableAdapter),Devart.Data.SQLite.SQLiteConnection)
                    Me._docTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._lOC_CATEGORYTableAdapter) Is Nothing) Then
                    Me._lOC_CATEGORYTableAdapter.Connection = CType(revertConnections(Me._lOC_CATEGORYTableAdapter),Devart.Data.SQLite.SQLiteConnection)
                    Me._lOC_CATEGORYTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._lOC_KL_MSZTableAdapter) Is Nothing) Then
                    Me._lOC_KL_MSZTableAdapter.Connection = CType(revertConnections(Me._lOC_KL_MSZTableAdapter),Devart.Data.SQLite.SQLiteConnection)
                    Me._lOC_KL_MSZTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._postavTableAdapter) Is Nothing) Then
                    Me._postavTableAdapter.Connection = CType(revertConnections(Me._postavTableAdapter),Devart.Data.SQLite.SQLiteConnection)
                    Me._postavTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._kl_formaTableAdapter) Is Nothing) Then
                    Me._kl_formaTableAdapter.Connection = CType(revertConnections(Me._kl_formaTableAdapter),Devart.Data.SQLite.SQLiteConnection)
                    Me._kl_formaTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._reasonViewTableAdapter) Is Nothing) Then
                    Me._reasonViewTableAdapter.Connection = CType(revertConnections(Me._reasonViewTableAdapter),Devart.Data.SQLite.SQLiteConnection)
                    Me._reasonViewTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._fakt_naznTableAdapter) Is Nothing) Then
                    Me._fakt_naznTableAdapter.Connection = CType(revertConnections(Me._fakt_naznTableAdapter),Devart.Data.SQLite.SQLiteConnection)
                    Me._fakt_naznTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._recipientTableAdapter) Is Nothing) Then
                    Me._recipientTableAdapter.Connection = CType(revertConnections(Me._recipientTableAdapter),Devart.Data.SQLite.SQLiteConnection)
                    Me._recipientTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._reasonTableAdapter) Is Nothing) Then
                    Me._reasonTableAdapter.Connection = CType(revertConnections(Me._reasonTableAdapter),Devart.Data.SQLite.SQLiteConnection)
                    Me._reasonTableAdapter.Transaction = Nothing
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
