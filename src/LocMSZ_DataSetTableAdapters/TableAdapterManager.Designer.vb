Namespace LocMSZ_DataSetTableAdapters
    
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
        
        Private _lOC_KL_MSZTableAdapter As LOC_KL_MSZTableAdapter
        
        Private _lOC_CATEGORYTableAdapter As LOC_CATEGORYTableAdapter
        
        Private _lOC_sub_CategoryTableAdapter As LOC_sub_CategoryTableAdapter
        
        Private _loc_catTableAdapter As Loc_catTableAdapter
        
        Private _lOC_sub_istFINTableAdapter As LOC_sub_istFINTableAdapter
        
        Private _lOC_sub_NPATableAdapter As LOC_sub_NPATableAdapter
        
        Private _lOC_sub_territoriesTableAdapter As LOC_sub_territoriesTableAdapter
        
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
        Public Property LOC_sub_CategoryTableAdapter() As LOC_sub_CategoryTableAdapter
            Get
                Return Me._lOC_sub_CategoryTableAdapter
            End Get
            Set
                Me._lOC_sub_CategoryTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Loc_catTableAdapter() As Loc_catTableAdapter
            Get
                Return Me._loc_catTableAdapter
            End Get
            Set
                Me._loc_catTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property LOC_sub_istFINTableAdapter() As LOC_sub_istFINTableAdapter
            Get
                Return Me._lOC_sub_istFINTableAdapter
            End Get
            Set
                Me._lOC_sub_istFINTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property LOC_sub_NPATableAdapter() As LOC_sub_NPATableAdapter
            Get
                Return Me._lOC_sub_NPATableAdapter
            End Get
            Set
                Me._lOC_sub_NPATableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property LOC_sub_territoriesTableAdapter() As LOC_sub_territoriesTableAdapter
            Get
                Return Me._lOC_sub_territoriesTableAdapter
            End Get
            Set
                Me._lOC_sub_territoriesTableAdapter = value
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
                If ((Not (Me._lOC_KL_MSZTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._lOC_KL_MSZTableAdapter.Connection) Is Nothing)) Then
                    Return Me._lOC_KL_MSZTableAdapter.Connection
                End If
                If ((Not (Me._lOC_CATEGORYTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._lOC_CATEGORYTableAdapter.Connection) Is Nothing)) Then
                    Return Me._lOC_CATEGORYTableAdapter.Connection
                End If
                If ((Not (Me._lOC_sub_CategoryTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._lOC_sub_CategoryTableAdapter.Connection) Is Nothing)) Then
                    Return Me._lOC_sub_CategoryTableAdapter.Connection
                End If
                If ((Not (Me._loc_catTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._loc_catTableAdapter.Connection) Is Nothing)) Then
                    Return Me._loc_catTableAdapter.Connection
                End If
                If ((Not (Me._lOC_sub_istFINTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._lOC_sub_istFINTableAdapter.Connection) Is Nothing)) Then
                    Return Me._lOC_sub_istFINTableAdapter.Connection
                End If
                If ((Not (Me._lOC_sub_NPATableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._lOC_sub_NPATableAdapter.Connection) Is Nothing)) Then
                    Return Me._lOC_sub_NPATableAdapter.Connection
                End If
                If ((Not (Me._lOC_sub_territoriesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._lOC_sub_territoriesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._lOC_sub_territoriesTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        '''<summary>
        '''Обновить все строки в порядке иерархии.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateUpdatedRows(ByVal dataSet As LocMSZ_DataSet, ByVal allChangedRows As System.Collections.Generic.List(Of DataRow), ByVal allAddedRows As System.Collections.Generic.List(Of DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._lOC_KL_MSZTableAdapter) Is Nothing) Then
                Dim updatedRows() As DataRow = dataSet.LOC_KL_MSZ.Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._lOC_KL_MSZTableAdapter.Update(updatedRows))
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
            If (Not (Me._lOC_sub_CategoryTableAdapter) Is Nothing) Then
                Dim updatedRows() As DataRow = dataSet.LOC_sub_Category.Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._lOC_sub_CategoryTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._loc_catTableAdapter) Is Nothing) Then
                Dim updatedRows() As DataRow = dataSet.Loc_cat.Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._loc_catTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._lOC_sub_istFINTableAdapter) Is Nothing) Then
                Dim updatedRows() As DataRow = dataSet.LOC_sub_istFIN.Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._lOC_sub_istFINTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._lOC_sub_NPATableAdapter) Is Nothing) Then
                Dim updatedRows() As DataRow = dataSet.LOC_sub_NPA.Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._lOC_sub_NPATableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._lOC_sub_territoriesTableAdapter) Is Nothing) Then
                Dim updatedRows() As DataRow = dataSet.LOC_sub_territories.Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._lOC_sub_territoriesTableAdapter.Update(updatedRows))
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
        Private Function UpdateInsertedRows(ByVal dataSet As LocMSZ_DataSet, ByVal allAddedRows As System.Collections.Generic.List(Of DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._lOC_KL_MSZTableAdapter) Is Nothing) Then
                Dim addedRows() As DataRow = dataSet.LOC_KL_MSZ.Select(Nothing, Nothing, DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._lOC_KL_MSZTableAdapter.Update(addedRows))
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
            If (Not (Me._lOC_sub_CategoryTableAdapter) Is Nothing) Then
                Dim addedRows() As DataRow = dataSet.LOC_sub_Category.Select(Nothing, Nothing, DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._lOC_sub_CategoryTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._loc_catTableAdapter) Is Nothing) Then
                Dim addedRows() As DataRow = dataSet.Loc_cat.Select(Nothing, Nothing, DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._loc_catTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._lOC_sub_istFINTableAdapter) Is Nothing) Then
                Dim addedRows() As DataRow = dataSet.LOC_sub_istFIN.Select(Nothing, Nothing, DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._lOC_sub_istFINTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._lOC_sub_NPATableAdapter) Is Nothing) Then
                Dim addedRows() As DataRow = dataSet.LOC_sub_NPA.Select(Nothing, Nothing, DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._lOC_sub_NPATableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._lOC_sub_territoriesTableAdapter) Is Nothing) Then
                Dim addedRows() As DataRow = dataSet.LOC_sub_territories.Select(Nothing, Nothing, DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._lOC_sub_territoriesTableAdapter.Update(addedRows))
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
        Private Function UpdateDeletedRows(ByVal dataSet As LocMSZ_DataSet, ByVal allChangedRows As System.Collections.Generic.List(Of DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._lOC_sub_territoriesTableAdapter) Is Nothing) Then
                Dim deletedRows() As DataRow = dataSet.LOC_sub_territories.Select(Nothing, Nothing, DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._lOC_sub_territoriesTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            
            If (Not (Me._lOC_sub_NPATableAdapter) Is Nothing) Then
                Dim deletedRows() As DataRow = dataSet.LOC_sub_NPA.Select(Nothing, Nothing, DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._lOC_sub_NPATableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            
            If (Not (Me._lOC_sub_istFINTableAdapter) Is Nothing) Then
                Dim deletedRows() As DataRow = dataSet.LOC_sub_istFIN.Select(Nothing, Nothing, DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._lOC_sub_istFINTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            
            If (Not (Me._loc_catTableAdapter) Is Nothing) Then
                Dim deletedRows() As DataRow = dataSet.Loc_cat.Select(Nothing, Nothing, DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._loc_catTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            
            If (Not (Me._lOC_sub_CategoryTableAdapter) Is Nothing) Then
                Dim deletedRows() As DataRow = dataSet.LOC_sub_Category.Select(Nothing, Nothing, DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._lOC_sub_CategoryTableAdapter.Update(deletedRows))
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
            
            If (Not (Me._lOC_KL_MSZTableAdapter) Is Nothing) Then
                Dim deletedRows() As DataRow = dataSet.LOC_KL_MSZ.Select(Nothing, Nothing, DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._lOC_KL_MSZTableAdapter.Update(deletedRows))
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
        Public Overridable Function UpdateAll(ByVal dataSet As LocMSZ_DataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            If ((Not (Me._lOC_KL_MSZTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._lOC_KL_MSZTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("Все адаптеры таблицы, управляемые диспетчером адаптера таблицы TableAdapterManager, д"& _ 
                        "олжны использовать одинаковую строку подключения.")
            End If
            If ((Not (Me._lOC_CATEGORYTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._lOC_CATEGORYTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("Все адаптеры таблицы, управляемые диспетчером адаптера таблицы TableAdapterManager, д"& _ 
                        "олжны использовать одинаковую строку подключения.")
            End If
            If ((Not (Me._lOC_sub_CategoryTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._lOC_sub_CategoryTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("Все адаптеры таблицы, управляемые диспетчером адаптера таблицы TableAdapterManager, д"& _ 
                        "олжны использовать одинаковую строку подключения.")
            End If
            If ((Not (Me._loc_catTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._loc_catTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("Все адаптеры таблицы, управляемые диспетчером адаптера таблицы TableAdapterManager, д"& _ 
                        "олжны использовать одинаковую строку подключения.")
            End If
            If ((Not (Me._lOC_sub_istFINTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._lOC_sub_istFINTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("Все адаптеры таблицы, управляемые диспетчером адаптера таблицы TableAdapterManager, д"& _ 
                        "олжны использовать одинаковую строку подключения.")
            End If
            If ((Not (Me._lOC_sub_NPATableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._lOC_sub_NPATableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("Все адаптеры таблицы, управляемые диспетчером адаптера таблицы TableAdapterManager, д"& _ 
                        "олжны использовать одинаковую строку подключения.")
            End If
            If ((Not (Me._lOC_sub_territoriesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._lOC_sub_territoriesTableAdapter.Connection) = false)) Then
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
                If (Not (Me._lOC_KL_MSZTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._lOC_KL_MSZTableAdapter, Me._lOC_KL_MSZTableAdapter.Connection)
                    Me._lOC_KL_MSZTableAdapter.Connection = CType(workConnection,Devart.Data.SQLite.SQLiteConnection)
                    Me._lOC_KL_MSZTableAdapter.Transaction = CType(workTransaction,System.Data.Common.DbTransaction)
                    If Me._lOC_KL_MSZTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._lOC_KL_MSZTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._lOC_KL_MSZTableAdapter.Adapter)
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
                If (Not (Me._lOC_sub_CategoryTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._lOC_sub_CategoryTableAdapter, Me._lOC_sub_CategoryTableAdapter.Connection)
                    Me._lOC_sub_CategoryTableAdapter.Connection = CType(workConnection,Devart.Data.SQLite.SQLiteConnection)
                    Me._lOC_sub_CategoryTableAdapter.Transaction = CType(workTransaction,System.Data.Common.DbTransaction)
                    If Me._lOC_sub_CategoryTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._lOC_sub_CategoryTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._lOC_sub_CategoryTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._loc_catTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._loc_catTableAdapter, Me._loc_catTableAdapter.Connection)
                    Me._loc_catTableAdapter.Connection = CType(workConnection,Devart.Data.SQLite.SQLiteConnection)
                    Me._loc_catTableAdapter.Transaction = CType(workTransaction,System.Data.Common.DbTransaction)
                    If Me._loc_catTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._loc_catTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._loc_catTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._lOC_sub_istFINTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._lOC_sub_istFINTableAdapter, Me._lOC_sub_istFINTableAdapter.Connection)
                    Me._lOC_sub_istFINTableAdapter.Connection = CType(workConnection,Devart.Data.SQLite.SQLiteConnection)
                    Me._lOC_sub_istFINTableAdapter.Transaction = CType(workTransaction,System.Data.Common.DbTransaction)
                    If Me._lOC_sub_istFINTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._lOC_sub_istFINTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._lOC_sub_istFINTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._lOC_sub_NPATableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._lOC_sub_NPATableAdapter, Me._lOC_sub_NPATableAdapter.Connection)
                    Me._lOC_sub_NPATableAdapter.Connection = CType(workConnection,Devart.Data.SQLite.SQLiteConnection)
                    Me._lOC_sub_NPATableAdapter.Transaction = CType(workTransaction,System.Data.Common.DbTransaction)
                    If Me._lOC_sub_NPATableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._lOC_sub_NPATableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._lOC_sub_NPATableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._lOC_sub_territoriesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._lOC_sub_territoriesTableAdapter, Me._lOC_sub_territoriesTableAdapter.Connection)
                    Me._lOC_sub_territoriesTableAdapter.Connection = CType(workConnection,Devart.Data.SQLite.SQLiteConnection)
                    Me._lOC_sub_territoriesTableAdapter.Transaction = CType(workTransaction,System.Data.Common.DbTransaction)
                    If Me._lOC_sub_territoriesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._lOC_sub_territoriesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._lOC_sub_territoriesTableAdapter.Adapter)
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
                If (Not (Me._lOC_KL_MSZTableAdapter) Is Nothing) Then
                    Me._lOC_KL_MSZTableAdapter.Connection = CType(revertConnections(Me._lOC_KL_MSZTableAdapter),Devart.Data.SQLite.SQLiteConnection)
                    Me._lOC_KL_MSZTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._lOC_CATEGORYTableAdapter) Is Nothing) Then
                    Me._lOC_CATEGORYTableAdapter.Connection = CType(revertConnections(Me._lOC_CATEGORYTableAdapter),Devart.Data.SQLite.SQLiteConnection)
                    Me._lOC_CATEGORYTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._lOC_sub_CategoryTableAdapter) Is Nothing) Then
                    Me._lOC_sub_CategoryTableAdapter.Connection = CType(revertConnections(Me._lOC_sub_CategoryTableAdapter),Devart.Data.SQLite.SQLiteConnection)
                    Me._lOC_sub_CategoryTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._loc_catTableAdapter) Is Nothing) Then
                    Me._loc_catTableAdapter.Connection = CType(revertConnections(Me._loc_catTableAdapter),Devart.Data.SQLite.SQLiteConnection)
                    Me._loc_catTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._lOC_sub_istFINTableAdapter) Is Nothing) Then
                    Me._lOC_sub_istFINTableAdapter.Connection = CType(revertConnections(Me._lOC_sub_istFINTableAdapter),Devart.Data.SQLite.SQLiteConnection)
                    Me._lOC_sub_istFINTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._lOC_sub_NPATableAdapter) Is Nothing) Then
                    Me._lOC_sub_NPATableAdapter.Connection = CType(revertConnections(Me._lOC_sub_NPATableAdapter),Devart.Data.SQLite.SQLiteConnection)
                    Me._lOC_sub_NPATableAdapter.Transaction = Nothing
                End If
                If (Not (Me._lOC_sub_territoriesTableAdapter) Is Nothing) Then
                    Me._lOC_sub_territoriesTableAdapter.Connection = CType(revertConnections(Me._lOC_sub_territoriesTableAdapter),Devart.Data.SQLite.SQLiteConnection)
                    Me._lOC_sub_territoriesTableAdapter.Transaction = Nothing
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
    End Class
End Namespace
