Option Strict Off
Option Explicit On

Partial Public Class FaktNaznDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FaktViewRow
        Inherits Global.System.Data.DataRow
        
        Private tableFaktView As FaktViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_recipient() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFaktView.id_recipientColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'id_recipient' в таблице 'FaktView' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktView.id_recipientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SNILS() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktView.SNILSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'SNILS' в таблице 'FaktView' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktView.SNILSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fa() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktView.faColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'fa' в таблице 'FaktView' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktView.faColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property im() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktView.imColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'im' в таблице 'FaktView' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktView.imColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ot() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktView.otColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ot' в таблице 'FaktView' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktView.otColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dr() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFaktView.drColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'dr' в таблице 'FaktView' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktView.drColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pol() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktView.polColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'pol' в таблице 'FaktView' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktView.polColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LMSZID() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktView.LMSZIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'LMSZID' в таблице 'FaktView' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktView.LMSZIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property categoryID() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktView.categoryIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'categoryID' в таблице 'FaktView' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktView.categoryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property decision_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFaktView.decision_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'decision_date' в таблице 'FaktView' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktView.decision_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dateStart() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFaktView.dateStartColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'dateStart' в таблице 'FaktView' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktView.dateStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dateFinish() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFaktView.dateFinishColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'dateFinish' в таблице 'FaktView' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktView.dateFinishColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property usingSign() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFaktView.usingSignColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'usingSign' в таблице 'FaktView' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktView.usingSignColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property criteria() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktView.criteriaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'criteria' в таблице 'FaktView' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktView.criteriaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property formCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktView.formCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'formCode' в таблице 'FaktView' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktView.formCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property amount() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFaktView.amountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'amount' в таблице 'FaktView' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktView.amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property maesuryCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktView.maesuryCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'maesuryCode' в таблице 'FaktView' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktView.maesuryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property monetization() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFaktView.monetizationColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'monetization' в таблице 'FaktView' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktView.monetizationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property content() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktView.contentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'content' в таблице 'FaktView' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktView.contentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktView.commentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'comment' в таблице 'FaktView' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktView.commentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kod_post() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktView.kod_postColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'kod_post' в таблице 'FaktView' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktView.kod_postColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFaktView.nColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'n' в таблице 'FaktView' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktView.nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pas_seria() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktView.pas_seriaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'pas_seria' в таблице 'FaktView' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktView.pas_seriaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pas_nomer() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktView.pas_nomerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'pas_nomer' в таблице 'FaktView' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktView.pas_nomerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pas_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFaktView.pas_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'pas_date' в таблице 'FaktView' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktView.pas_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pas_kem() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktView.pas_kemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'pas_kem' в таблице 'FaktView' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktView.pas_kemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property in_nomer() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktView.in_nomerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'in_nomer' в таблице 'FaktView' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktView.in_nomerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property in_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFaktView.in_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'in_date' в таблице 'FaktView' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktView.in_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property in_kem() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktView.in_kemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'in_kem' в таблице 'FaktView' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktView.in_kemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rogd_seria() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktView.rogd_seriaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'rogd_seria' в таблице 'FaktView' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktView.rogd_seriaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rogd_nomer() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktView.rogd_nomerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'rogd_nomer' в таблице 'FaktView' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktView.rogd_nomerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rogd_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFaktView.rogd_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'rogd_date' в таблице 'FaktView' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktView.rogd_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rogd_kem() As String
            Get
                Try 
                    Return CType(Me(Me.tableFaktView.rogd_kemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'rogd_kem' в таблице 'FaktView' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFaktView.rogd_kemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsidNull() As Boolean
            Return Me.IsNull(Me.tableFaktView.idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetidNull()
            Me(Me.tableFaktView.idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_recipientNull() As Boolean
            Return Me.IsNull(Me.tableFaktView.id_recipientColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_recipientNull()
            Me(Me.tableFaktView.id_recipientColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSNILSNull() As Boolean
            Return Me.IsNull(Me.tableFaktView.SNILSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSNILSNull()
            Me(Me.tableFaktView.SNILSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfaNull() As Boolean
            Return Me.IsNull(Me.tableFaktView.faColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfaNull()
            Me(Me.tableFaktView.faColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsimNull() As Boolean
            Return Me.IsNull(Me.tableFaktView.imColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetimNull()
            Me(Me.tableFaktView.imColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsotNull() As Boolean
            Return Me.IsNull(Me.tableFaktView.otColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetotNull()
            Me(Me.tableFaktView.otColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdrNull() As Boolean
            Return Me.IsNull(Me.tableFaktView.drColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdrNull()
            Me(Me.tableFaktView.drColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspolNull() As Boolean
            Return Me.IsNull(Me.tableFaktView.polColumn)
        End Function
        
    End Class
    
End Class
