Option Strict Off
Option Explicit On

Partial Public Class puskesmasDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class kwitansiRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over this member. GeneratedCode marks it as
        ''' output of the typed DataSet generator, and that tool can rewrite it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nm_poli() As String
            Get
                ' The cast sits inside Try because the cell can hold DBNull. Converting DBNull to
                ' String throws InvalidCastException, and that exception is the only failure
                ' handled here.
                Try 
                    ' CType here uses Visual Basic's runtime conversion on the boxed cell, so a
                    ' String already in the cell comes back unchanged. Only DBNull, or a value the
                    ' conversion rejects, raises InvalidCastException. A deleted row raises
                    ' DeletedRowInaccessibleException from the indexer instead, and the Catch
                    ' below does not handle it.
                    Return CType(Me(Me.tablekwitansi.nm_poliColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The exception is rethrown as StrongTypingException with the original as the
                    ' inner exception. Callers that may meet an empty unit name should test
                    ' Isnm_poliNull first instead of catching this.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nm_poli' in table 'kwitansi' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the row indexer raises the table's ColumnChanging and
                ' ColumnChanged events. It also marks an unchanged row as Modified. A value that
                ' cannot be stored in the column's type throws ArgumentException.
                Me(Me.tablekwitansi.nm_poliColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Iskd_kwNull asks DataRow.IsNull about the kd_kw column object held by tablekwitansi. It
        ''' does not throw on DBNull, and it neither changes the row state nor raises column events,
        ''' so it can run on every row of a loop.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iskd_kwNull() As Boolean
            ' Returns True only when the cell holds DBNull. An empty string is a value, so it
            ' returns False.
            Return Me.IsNull(Me.tablekwitansi.kd_kwColumn)
        End Function
        
        ''' <summary>
        ''' Setkd_kwNull writes through the same indexer as the property setters. It raises
        ''' ColumnChanging and ColumnChanged and moves an Unchanged row to Modified. Inside
        ''' BeginEdit the DBNull is only proposed until EndEdit, and CancelEdit restores the
        ''' previous kd_kw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setkd_kwNull()
            ' Convert.DBNull is the same object as DBNull.Value. If the column does not allow
            ' nulls, this assignment throws NoNullAllowedException.
            Me(Me.tablekwitansi.kd_kwColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsNull reads the row's default version. During BeginEdit that is the proposed value, so
        ''' this reports a cleared date before EndEdit commits it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Istgl_kwNull() As Boolean
            ' Test this before reading the receipt date as a Date, because a Date cannot carry
            ' DBNull.
            Return Me.IsNull(Me.tablekwitansi.tgl_kwColumn)
        End Function
        
        ''' <summary>
        ''' After this call Istgl_kwNull returns True. The next Date written to the column replaces
        ''' the DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Settgl_kwNull()
            ' This is the only way to empty the date. Any Date written through a setter, including
            ' its default, is stored as a real value.
            Me(Me.tablekwitansi.tgl_kwColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Only DBNull counts as empty here. An nm_tindakan of spaces or an empty string is a value
        ''' and returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isnm_tindakanNull() As Boolean
            ' The column object comes from tablekwitansi, so the check is bound to this row's own
            ' table and no lookup by column name takes place.
            Return Me.IsNull(Me.tablekwitansi.nm_tindakanColumn)
        End Function
        
        ''' <summary>
        ''' Only nm_tindakan changes. One ColumnChanging and ColumnChanged pair is raised, and the
        ''' other cells keep their values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setnm_tindakanNull()
            Me(Me.tablekwitansi.nm_tindakanColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Any stored number, including a negative one, makes this return False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstarifNull() As Boolean
            ' Use this to tell a missing fee apart from a fee of zero. A zero fee returns False
            ' here.
            Return Me.IsNull(Me.tablekwitansi.tarifColumn)
        End Function
        
        ''' <summary>
        ''' Like every Set...Null method in this file, it assigns through the row indexer, so it can
        ''' throw ReadOnlyException when the column is marked ReadOnly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettarifNull()
            ' Clearing stores DBNull, not 0. After this call IstarifNull returns True, while a fee
            ' written as 0 would return False.
            Me(Me.tablekwitansi.tarifColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This check is bound to the kwitansi table's nm_psn column. The SuratRujukan, SuratSakit
        ''' and SuratSehat rows each have their own Isnm_psnNull on their own table's column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isnm_psnNull() As Boolean
            ' Empty patient names show up here as DBNull, never as Nothing.
            Return Me.IsNull(Me.tablekwitansi.nm_psnColumn)
        End Function
        
        ''' <summary>
        ''' The row state moves to Modified only if it was Unchanged. An Added row stays Added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setnm_psnNull()
            ' Clears the patient name. Nothing else on the row changes.
            Me(Me.tablekwitansi.nm_psnColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports DBNull in kd_psn only. A kd_psn stored as an empty string returns False, so a
        ''' caller that treats empty codes as missing has to test for both.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iskd_psnNull() As Boolean
            Return Me.IsNull(Me.tablekwitansi.kd_psnColumn)
        End Function
        
        ''' <summary>
        ''' kd_psn and nm_psn are separate columns. Clearing one leaves the other, so a row can keep
        ''' an nm_psn with no kd_psn, or the reverse.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setkd_psnNull()
            Me(Me.tablekwitansi.kd_psnColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Bound to kwitansi's nm_dok column. The other row classes each have a method of the same
        ''' name on their own table's column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isnm_dokNull() As Boolean
            Return Me.IsNull(Me.tablekwitansi.nm_dokColumn)
        End Function
        
        ''' <summary>
        ''' Inside BeginEdit the cleared value is only proposed, and CancelEdit brings back the
        ''' earlier nm_dok.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setnm_dokNull()
            Me(Me.tablekwitansi.nm_dokColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The check reads the default version, so during an edit it reflects the proposed nm_poli,
        ''' not the committed one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isnm_poliNull() As Boolean
            ' Pair this with the nm_poli property above. That getter throws StrongTypingException
            ' exactly when this returns True.
            Return Me.IsNull(Me.tablekwitansi.nm_poliColumn)
        End Function
        
        ''' <summary>
        ''' Writing DBNull over an existing value still counts as a change, so the column events
        ''' fire and the row state updates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setnm_poliNull()
            ' After this call, reading nm_poli throws until a value is written again.
            Me(Me.tablekwitansi.nm_poliColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class SuratRujukanRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table. The constructor sets it, every accessor below reads
        ''' its column objects from it, and nothing in this class assigns it again.
        ''' </summary>
        Private tableSuratRujukan As SuratRujukanDataTable
        
        ''' <summary>
        ''' Takes the DataRowBuilder that DataTable passes when it creates a row. The builder
        ''' carries the table and record the new row is bound to.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' MyBase.New has to come first. It binds the row to its table, and only after that
            ' does Me.Table return the table that the next line casts.
            MyBase.New(rb)
            ' The row caches its own table once, at construction. The cast throws
            ' InvalidCastException if the row's table is not a SuratRujukanDataTable. Construction
            ' is Friend, so rows come from inside this assembly.
            Me.tableSuratRujukan = CType(Me.Table,SuratRujukanDataTable)
        End Sub
        
        ''' <summary>
        ''' Typed access to kd_rjkn. Because the getter throws on an empty cell instead of returning
        ''' Nothing, pair it with Iskd_rjknNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kd_rjkn() As String
            Get
                ' Same guard pattern as every getter here. Only a DBNull cell, or a value that
                ' cannot convert to String, reaches the Catch.
                Try 
                    Return CType(Me(Me.tableSuratRujukan.kd_rjknColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message always says DBNull. The inner exception shows the actual cast
                    ' failure.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kd_rjkn' in table 'SuratRujukan' is DBNull.", e)
                End Try
            End Get
            Set
                ' If a unique constraint covers kd_rjkn and the row is already in the table, a
                ' duplicate key makes this assignment throw ConstraintException. Inside BeginEdit
                ' the check waits until EndEdit.
                Me(Me.tableSuratRujukan.kd_rjknColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the stored Date with its time of day. Two referral dates on the same
        ''' calendar day can therefore compare unequal with =, and comparing their .Date parts
        ''' avoids that.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tgl_rjkn() As Date
            Get
                Try 
                    ' Date is a value type, so this getter cannot return "no date". An empty
                    ' referral date always surfaces as StrongTypingException. Check Istgl_rjknNull
                    ' first.
                    Return CType(Me(Me.tableSuratRujukan.tgl_rjknColumn),Date)
                Catch e As Global.System.InvalidCastException
                    ' The exception is raised instead of handing back a default Date, so an empty
                    ' referral date is never mistaken for a real one.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tgl_rjkn' in table 'SuratRujukan' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing from Visual Basic gives Date's default value, not DBNull. Use
                ' Settgl_rjknNull to empty the field.
                Me(Me.tableSuratRujukan.tgl_rjknColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads and writes alamat_rjkn as text. Line breaks and other characters are stored as
        ''' given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property alamat_rjkn() As String
            Get
                Try 
                    ' The address is text with no format enforced by this row.
                    Return CType(Me(Me.tableSuratRujukan.alamat_rjknColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'alamat_rjkn' in table 'SuratRujukan' is DBNull.", e)
                End Try
            End Get
            Set
                ' When the column has a positive MaxLength, a longer string makes this assignment
                ' throw ArgumentException, and the old value stays in place.
                Me(Me.tableSuratRujukan.alamat_rjknColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Try and Catch shape as kd_rjkn. Only the column and the message text differ.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property poli_rjkn() As String
            Get
                Try 
                    ' The referral unit is stored as free text. Nothing in this row ties it to the
                    ' unit names used on receipts.
                    Return CType(Me(Me.tableSuratRujukan.poli_rjknColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'poli_rjkn' in table 'SuratRujukan' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing poli_rjkn does not affect rs_rjkn. They are independent columns.
                Me(Me.tableSuratRujukan.poli_rjknColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns rs_rjkn as stored. Isrs_rjknNull tests for an empty cell without triggering the
        ''' exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rs_rjkn() As String
            Get
                Try 
                    ' For text already in the cell, the conversion returns it as is, with no
                    ' trimming and no change of case.
                    Return CType(Me(Me.tableSuratRujukan.rs_rjknColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rs_rjkn' in table 'SuratRujukan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuratRujukan.rs_rjknColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This nm_dok belongs to SuratRujukan. The other row classes have a property with the same
        ''' name, but nothing here keeps their values in step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nm_dok() As String
            Get
                Try 
                    Return CType(Me(Me.tableSuratRujukan.nm_dokColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nm_dok' in table 'SuratRujukan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuratRujukan.nm_dokColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String on both read and write, so any number has to be parsed out. For example,
        ''' Integer.TryParse turns "35" into 35 but returns False for "abc".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property umur() As String
            Get
                Try 
                    ' Age is kept as a String, so comparisons are textual. For example, "9" sorts
                    ' after "10" because '9' is greater than '1'. Convert to a number before
                    ' comparing or computing.
                    Return CType(Me(Me.tableSuratRujukan.umurColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'umur' in table 'SuratRujukan' is DBNull.", e)
                End Try
            End Get
            Set
                ' Any text is accepted, including non-numeric text and an empty string. An empty
                ' string is stored as a value, not as DBNull.
                Me(Me.tableSuratRujukan.umurColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The text comes back exactly as it was written. Comparing it with = is case-sensitive
        ''' unless Option Compare Text is in effect, so "L" and "l" differ under the default binary
        ''' compare.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jk_psn() As String
            Get
                Try 
                    ' Stored as free text. No set of allowed codes is enforced here.
                    Return CType(Me(Me.tableSuratRujukan.jk_psnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jk_psn' in table 'SuratRujukan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuratRujukan.jk_psnColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' As with the other text fields, an empty string and DBNull are two different states, and
        ''' only DBNull makes the getter throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property diagnosa() As String
            Get
                Try 
                    ' The diagnosis is free text. Its length limit, if any, comes from the
                    ' column's MaxLength, not from this property.
                    Return CType(Me(Me.tableSuratRujukan.diagnosaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'diagnosa' in table 'SuratRujukan' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing the same text again still raises the column events and marks an
                ' Unchanged row as Modified.
                Me(Me.tableSuratRujukan.diagnosaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Row-level access to SuratRujukan's nm_psn. It is not linked to nm_psn in kwitansi or in
        ''' the other tables.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nm_psn() As String
            Get
                Try 
                    ' A DBNull patient name throws here. An empty string is returned as it is.
                    Return CType(Me(Me.tableSuratRujukan.nm_psnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nm_psn' in table 'SuratRujukan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuratRujukan.nm_psnColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike reading kd_rjkn, this does not throw for DBNull. It can still throw
        ''' DeletedRowInaccessibleException when the row has been deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iskd_rjknNull() As Boolean
            ' The referral key column can still hold DBNull at row level. This row does not
            ' enforce that a key is present.
            Return Me.IsNull(Me.tableSuratRujukan.kd_rjknColumn)
        End Function
        
        ''' <summary>
        ''' After a successful call Iskd_rjknNull returns True, and kd_rjkn throws until a key is
        ''' written again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setkd_rjknNull()
            ' Clearing the key throws NoNullAllowedException if the column is declared as not
            ' nullable.
            Me(Me.tableSuratRujukan.kd_rjknColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns False once any Date has been written, even the default Date produced by
        ''' assigning Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Istgl_rjknNull() As Boolean
            ' Check this before any date arithmetic on tgl_rjkn.
            Return Me.IsNull(Me.tableSuratRujukan.tgl_rjknColumn)
        End Function
        
        ''' <summary>
        ''' Raises ColumnChanging and ColumnChanged like an ordinary write, so handlers see the date
        ''' being cleared.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Settgl_rjknNull()
            ' The setter cannot express an empty date, so this is the only way to store one.
            Me(Me.tableSuratRujukan.tgl_rjknColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' An alamat_rjkn written as an empty string returns False. Only DBNull returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isalamat_rjknNull() As Boolean
            Return Me.IsNull(Me.tableSuratRujukan.alamat_rjknColumn)
        End Function
        
        ''' <summary>
        ''' Puts DBNull in alamat_rjkn. Reading alamat_rjkn afterwards throws StrongTypingException
        ''' until a value is written again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setalamat_rjknNull()
            Me(Me.tableSuratRujukan.alamat_rjknColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests poli_rjkn only. rs_rjkn can hold a value while this returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispoli_rjknNull() As Boolean
            Return Me.IsNull(Me.tableSuratRujukan.poli_rjknColumn)
        End Function
        
        ''' <summary>
        ''' Clears poli_rjkn and leaves rs_rjkn as it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpoli_rjknNull()
            Me(Me.tableSuratRujukan.poli_rjknColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Call this before printing rs_rjkn, because reading the property on DBNull throws instead
        ''' of giving an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isrs_rjknNull() As Boolean
            ' The destination hospital can be empty independently of the referral unit.
            Return Me.IsNull(Me.tableSuratRujukan.rs_rjknColumn)
        End Function
        
        ''' <summary>
        ''' Inside an edit started with BeginEdit, CancelEdit restores the earlier rs_rjkn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setrs_rjknNull()
            Me(Me.tableSuratRujukan.rs_rjknColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A True result here means the nm_dok getter of this row will throw StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isnm_dokNull() As Boolean
            Return Me.IsNull(Me.tableSuratRujukan.nm_dokColumn)
        End Function
        
        ''' <summary>
        ''' Marks an Unchanged row as Modified, so DataSet.GetChanges will include this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setnm_dokNull()
            Me(Me.tableSuratRujukan.nm_dokColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Pair this with umur. A False result means the getter returns text, and that text may
        ''' still fail to parse as a number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsumurNull() As Boolean
            ' True only for DBNull. An age written as "" returns False.
            Return Me.IsNull(Me.tableSuratRujukan.umurColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull, which is not the same as writing "" through umur. Only this call makes
        ''' IsumurNull return True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetumurNull()
            Me(Me.tableSuratRujukan.umurColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks SuratRujukan's jk_psn for DBNull. Any text, including spaces, returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isjk_psnNull() As Boolean
            Return Me.IsNull(Me.tableSuratRujukan.jk_psnColumn)
        End Function
        
        ''' <summary>
        ''' Clears jk_psn only. No other cell of the row is reset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setjk_psnNull()
            Me(Me.tableSuratRujukan.jk_psnColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A diagnosa made only of spaces returns False here and prints as spaces, not as a missing
        ''' value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdiagnosaNull() As Boolean
            ' Check this before printing the diagnosis, so an empty cell gives a blank field
            ' instead of an exception.
            Return Me.IsNull(Me.tableSuratRujukan.diagnosaColumn)
        End Function
        
        ''' <summary>
        ''' After this call IsdiagnosaNull returns True and reading diagnosa throws
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdiagnosaNull()
            Me(Me.tableSuratRujukan.diagnosaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isnm_psnNull() As Boolean
            ' Same rule as the other Is...Null checks: only DBNull counts as empty.
            Return Me.IsNull(Me.tableSuratRujukan.nm_psnColumn)
        End Function
        
        ''' <summary>
        ''' Last accessor of SuratRujukanRow. Clearing nm_psn raises the usual column events and
        ''' changes the row state like any other write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setnm_psnNull()
            Me(Me.tableSuratRujukan.nm_psnColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SuratSakitRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached SuratSakitDataTable for this row. Every accessor reaches its column through this
        ''' field, and the constructor sets it before any accessor can run.
        ''' </summary>
        Private tableSuratSakit As SuratSakitDataTable
        
        ''' <summary>
        ''' Called with the builder that the table supplies when it creates a SuratSakit row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor runs first because Me.Table is only bound to the row once it
            ' has finished.
            MyBase.New(rb)
            ' Same construction rule as SuratRujukanRow. The row must belong to a
            ' SuratSakitDataTable, or the cast throws.
            Me.tableSuratSakit = CType(Me.Table,SuratSakitDataTable)
        End Sub
        
        ''' <summary>
        ''' Reads and writes kd_srskt with no trimming or checking of the text, so "A1" and "A1 "
        ''' are stored as two different keys.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kd_srskt() As String
            Get
                Try 
                    ' The certificate key is read as String. A DBNull key throws
                    ' StrongTypingException instead of returning Nothing.
                    Return CType(Me(Me.tableSuratSakit.kd_srsktColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kd_srskt' in table 'SuratSakit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuratSakit.kd_srsktColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' tgl_srskt is independent of tgl_mulai and tgl_akhir. Setting it moves neither of them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tgl_srskt() As Date
            Get
                Try 
                    ' The certificate date cannot be empty through this getter. DBNull always
                    ' throws.
                    Return CType(Me(Me.tableSuratSakit.tgl_srsktColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tgl_srskt' in table 'SuratSakit' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Date keeps its time of day, so assigning Today stores midnight while
                ' assigning Now stores the current time.
                Me(Me.tableSuratSakit.tgl_srsktColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' lm_skt is text, not a number of days. Code that needs a day count has to parse it or
        ''' work the count out from the two dates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lm_skt() As String
            Get
                Try 
                    ' lm_skt is stored separately from tgl_mulai and tgl_akhir. Setting one does
                    ' not update the others. For example, from the 1st to the 3rd, tgl_akhir minus
                    ' tgl_mulai gives 2 days, while counting both days gives 3.
                    Return CType(Me(Me.tableSuratSakit.lm_sktColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lm_skt' in table 'SuratSakit' is DBNull.", e)
                End Try
            End Get
            Set
                ' Any text is accepted. Nothing checks it against the two dates.
                Me(Me.tableSuratSakit.lm_sktColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded read and direct write as the other text properties of this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nm_dok() As String
            Get
                Try 
                    Return CType(Me(Me.tableSuratSakit.nm_dokColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nm_dok' in table 'SuratSakit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuratSakit.nm_dokColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Separate from umur in SuratRujukan and SuratSehat. Each table holds its own copy of this
        ''' text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property umur() As String
            Get
                Try 
                    ' Age here is also a String, with the same textual comparison as in the
                    ' referral row.
                    Return CType(Me(Me.tableSuratSakit.umurColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'umur' in table 'SuratSakit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuratSakit.umurColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text accessor for jk_psn in SuratSakit. An empty cell throws on read, so test
        ''' Isjk_psnNull first when the value may be missing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jk_psn() As String
            Get
                Try 
                    Return CType(Me(Me.tableSuratSakit.jk_psnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jk_psn' in table 'SuratSakit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuratSakit.jk_psnColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter accepts any String and raises the usual column events. Setpekerjaan_psnNull
        ''' is the call that stores DBNull instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pekerjaan_psn() As String
            Get
                Try 
                    ' The patient's occupation exists only on this certificate row, not on the
                    ' referral row.
                    Return CType(Me(Me.tableSuratSakit.pekerjaan_psnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pekerjaan_psn' in table 'SuratSakit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuratSakit.pekerjaan_psnColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads nm_psn as text. When the column has a positive MaxLength, a longer name makes the
        ''' setter throw ArgumentException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nm_psn() As String
            Get
                Try 
                    Return CType(Me(Me.tableSuratSakit.nm_psnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nm_psn' in table 'SuratSakit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuratSakit.nm_psnColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A tgl_akhir earlier than tgl_mulai is accepted. For example, a start on the 5th and an
        ''' end on the 3rd give tgl_akhir minus tgl_mulai equal to a TimeSpan of minus 2 days.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tgl_mulai() As Date
            Get
                Try 
                    ' The start date is a Date, so an empty cell throws here rather than returning
                    ' a default.
                    Return CType(Me(Me.tableSuratSakit.tgl_mulaiColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tgl_mulai' in table 'SuratSakit' is DBNull.", e)
                End Try
            End Get
            Set
                ' Written on its own. Nothing here compares it with tgl_akhir.
                Me(Me.tableSuratSakit.tgl_mulaiColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' To count days including both ends, use (tgl_akhir - tgl_mulai).Days + 1, so the 10th to
        ''' the 14th gives 4 + 1 = 5. If either date carries a time of day, .Days truncates, so
        ''' subtract the .Date parts.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tgl_akhir() As Date
            Get
                Try 
                    ' The end date follows the same rule: an empty cell throws
                    ' StrongTypingException.
                    Return CType(Me(Me.tableSuratSakit.tgl_akhirColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tgl_akhir' in table 'SuratSakit' is DBNull.", e)
                End Try
            End Get
            Set
                ' Storing an end date does not change lm_skt or tgl_mulai.
                Me(Me.tableSuratSakit.tgl_akhirColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iskd_srsktNull() As Boolean
            ' Test before reading kd_srskt. The getter throws on DBNull.
            Return Me.IsNull(Me.tableSuratSakit.kd_srsktColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setkd_srsktNull()
            ' Fails with NoNullAllowedException if the key column does not allow nulls.
            Me(Me.tableSuratSakit.kd_srsktColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when tgl_srskt holds DBNull. Test it before reading tgl_srskt, whose getter
        ''' throws on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Istgl_srsktNull() As Boolean
            Return Me.IsNull(Me.tableSuratSakit.tgl_srsktColumn)
        End Function
        
        ''' <summary>
        ''' The Date setter always stores a real value, so this is the only way to empty tgl_srskt.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Settgl_srsktNull()
            Me(Me.tableSuratSakit.tgl_srsktColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' An lm_skt of "0" is a value and returns False. Only DBNull returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Islm_sktNull() As Boolean
            Return Me.IsNull(Me.tableSuratSakit.lm_sktColumn)
        End Function
        
        ''' <summary>
        ''' Clearing lm_skt leaves tgl_mulai and tgl_akhir as they were.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setlm_sktNull()
            Me(Me.tableSuratSakit.lm_sktColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks SuratSakit's own nm_dok column. A True result means this row's nm_dok getter will
        ''' throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isnm_dokNull() As Boolean
            Return Me.IsNull(Me.tableSuratSakit.nm_dokColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in nm_dok and raises ColumnChanging and ColumnChanged for that column
        ''' only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setnm_dokNull()
            Me(Me.tableSuratSakit.nm_dokColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns False for any text, even text that will not parse as a number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsumurNull() As Boolean
            Return Me.IsNull(Me.tableSuratSakit.umurColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull. Writing an empty string through umur would leave IsumurNull returning
        ''' False instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetumurNull()
            Me(Me.tableSuratSakit.umurColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Separates a missing jk_psn from one stored as an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isjk_psnNull() As Boolean
            Return Me.IsNull(Me.tableSuratSakit.jk_psnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setjk_psnNull()
            Me(Me.tableSuratSakit.jk_psnColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test this before reading pekerjaan_psn, whose getter throws StrongTypingException on
        ''' DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispekerjaan_psnNull() As Boolean
            Return Me.IsNull(Me.tableSuratSakit.pekerjaan_psnColumn)
        End Function
        
        ''' <summary>
        ''' Empties pekerjaan_psn and marks an Unchanged row as Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpekerjaan_psnNull()
            Me(Me.tableSuratSakit.pekerjaan_psnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isnm_psnNull() As Boolean
            Return Me.IsNull(Me.tableSuratSakit.nm_psnColumn)
        End Function
        
        ''' <summary>
        ''' Inside BeginEdit the DBNull stays proposed until EndEdit, and CancelEdit restores
        ''' nm_psn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setnm_psnNull()
            Me(Me.tableSuratSakit.nm_psnColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check both Istgl_mulaiNull and Istgl_akhirNull before subtracting the dates, because
        ''' either getter throws on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Istgl_mulaiNull() As Boolean
            Return Me.IsNull(Me.tableSuratSakit.tgl_mulaiColumn)
        End Function
        
        ''' <summary>
        ''' Clearing the start date leaves tgl_akhir and lm_skt unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Settgl_mulaiNull()
            Me(Me.tableSuratSakit.tgl_mulaiColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only for DBNull. Any stored Date, including the default one, returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Istgl_akhirNull() As Boolean
            Return Me.IsNull(Me.tableSuratSakit.tgl_akhirColumn)
        End Function
        
        ''' <summary>
        ''' Last accessor of SuratSakitRow. It empties tgl_akhir, so the tgl_akhir getter throws
        ''' until a Date is written again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Settgl_akhirNull()
            Me(Me.tableSuratSakit.tgl_akhirColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class SuratSehatRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' SuratSehatDataTable reference set by the constructor. Each accessor below indexes the
        ''' row with a column object taken from it.
        ''' </summary>
        Private tableSuratSehat As SuratSehatDataTable
        
        ''' <summary>
        ''' Receives the DataRowBuilder used when a SuratSehat row is created. It is Friend, so only
        ''' this assembly can construct rows directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base DataRow constructor runs first and attaches the row to its table through
            ' the builder.
            MyBase.New(rb)
            ' The cast throws InvalidCastException if the attached table is not a
            ' SuratSehatDataTable. Nothing in this class assigns the field again.
            Me.tableSuratSehat = CType(Me.Table,SuratSehatDataTable)
        End Sub
        
        ''' <summary>
        ''' String key of a SuratSehat row. A DBNull cell becomes StrongTypingException, with the
        ''' InvalidCastException kept as InnerException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kd_srsht() As String
            Get
                Try 
                    Return CType(Me(Me.tableSuratSehat.kd_srshtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kd_srsht' in table 'SuratSehat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuratSehat.kd_srshtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date access to tgl_srsht. The getter can only report an empty cell by throwing, so call
        ''' Istgl_srshtNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tgl_srsht() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSuratSehat.tgl_srshtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tgl_srsht' in table 'SuratSehat' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing stores the default Date, and Istgl_srshtNull reports that as
                ' False.
                Me(Me.tableSuratSehat.tgl_srshtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded read and direct write of SuratSehat's nm_dok.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nm_dok() As String
            Get
                Try 
                    Return CType(Me(Me.tableSuratSehat.nm_dokColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nm_dok' in table 'SuratSehat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuratSehat.nm_dokColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text, like the umur properties of the other rows, so parse it before comparing. In a
        ''' string comparison "100" sorts before "20" because '1' is less than '2'.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property umur() As String
            Get
                Try 
                    Return CType(Me(Me.tableSuratSehat.umurColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'umur' in table 'SuratSehat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuratSehat.umurColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter throws on DBNull and returns an empty string unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jk_psn() As String
            Get
                Try 
                    Return CType(Me(Me.tableSuratSehat.jk_psnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jk_psn' in table 'SuratSehat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuratSehat.jk_psnColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' alamat_psn belongs to SuratSehat only. It is not linked to alamat_rjkn in SuratRujukan.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property alamat_psn() As String
            Get
                Try 
                    Return CType(Me(Me.tableSuratSehat.alamat_psnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'alamat_psn' in table 'SuratSehat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuratSehat.alamat_psnColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as nm_psn in the other row classes, bound here to SuratSehat's column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nm_psn() As String
            Get
                Try 
                    Return CType(Me(Me.tableSuratSehat.nm_psnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nm_psn' in table 'SuratSehat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuratSehat.nm_psnColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' keperluan is stored as whatever text the setter receives. No list of accepted values is
        ''' checked here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property keperluan() As String
            Get
                Try 
                    Return CType(Me(Me.tableSuratSehat.keperluanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'keperluan' in table 'SuratSehat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuratSehat.keperluanColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' tensi is kept as a String. Nothing here parses it or checks its range.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tensi() As String
            Get
                Try 
                    Return CType(Me(Me.tableSuratSehat.tensiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tensi' in table 'SuratSehat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuratSehat.tensiColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' tb is kept as a String, so numeric use needs a parse that depends on culture. For
        ''' example, Double.Parse turns "1,5" into 1.5 under a culture with a comma decimal
        ''' separator, but into 15 under one that reads the comma as a group separator.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tb() As String
            Get
                Try 
                    Return CType(Me(Me.tableSuratSehat.tbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tb' in table 'SuratSehat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuratSehat.tbColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' bb follows the same rule as tb: text in and text out, so arithmetic on it needs an
        ''' explicit parse first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bb() As String
            Get
                Try 
                    Return CType(Me(Me.tableSuratSehat.bbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bb' in table 'SuratSehat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuratSehat.bbColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Test this before reading kd_srsht, because the getter throws on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iskd_srshtNull() As Boolean
            Return Me.IsNull(Me.tableSuratSehat.kd_srshtColumn)
        End Function
        
        ''' <summary>
        ''' Throws NoNullAllowedException if the key column does not allow DBNull. Otherwise the key
        ''' is cleared and an Unchanged row becomes Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setkd_srshtNull()
            Me(Me.tableSuratSehat.kd_srshtColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when tgl_srsht is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Istgl_srshtNull() As Boolean
            Return Me.IsNull(Me.tableSuratSehat.tgl_srshtColumn)
        End Function
        
        ''' <summary>
        ''' Clears tgl_srsht. Istgl_srshtNull then returns True and the tgl_srsht getter throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Settgl_srshtNull()
            Me(Me.tableSuratSehat.tgl_srshtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isnm_dokNull() As Boolean
            Return Me.IsNull(Me.tableSuratSehat.nm_dokColumn)
        End Function
        
        ''' <summary>
        ''' Clears nm_dok in this SuratSehat row only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setnm_dokNull()
            Me(Me.tableSuratSehat.nm_dokColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns False for any stored text, including "".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsumurNull() As Boolean
            Return Me.IsNull(Me.tableSuratSehat.umurColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetumurNull()
            Me(Me.tableSuratSehat.umurColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isjk_psnNull() As Boolean
            Return Me.IsNull(Me.tableSuratSehat.jk_psnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setjk_psnNull()
            Me(Me.tableSuratSehat.jk_psnColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Use this before printing alamat_psn, whose getter throws on DBNull instead of returning
        ''' an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isalamat_psnNull() As Boolean
            Return Me.IsNull(Me.tableSuratSehat.alamat_psnColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in alamat_psn. An empty string written through the property would leave
        ''' Isalamat_psnNull returning False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setalamat_psnNull()
            Me(Me.tableSuratSehat.alamat_psnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isnm_psnNull() As Boolean
            Return Me.IsNull(Me.tableSuratSehat.nm_psnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setnm_psnNull()
            Me(Me.tableSuratSehat.nm_psnColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only for DBNull in keperluan.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IskeperluanNull() As Boolean
            Return Me.IsNull(Me.tableSuratSehat.keperluanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetkeperluanNull()
            Me(Me.tableSuratSehat.keperluanColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test this before reading tensi, because an empty tensi cell makes the getter throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstensiNull() As Boolean
            Return Me.IsNull(Me.tableSuratSehat.tensiColumn)
        End Function
        
        ''' <summary>
        ''' Clears tensi without touching tb or bb.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettensiNull()
            Me(Me.tableSuratSehat.tensiColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns False for text that will not parse as a number. It only detects DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstbNull() As Boolean
            Return Me.IsNull(Me.tableSuratSehat.tbColumn)
        End Function
        
        ''' <summary>
        ''' Clears tb. bb keeps its value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettbNull()
            Me(Me.tableSuratSehat.tbColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Only DBNull counts here. "0" and "" are both values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsbbNull() As Boolean
            Return Me.IsNull(Me.tableSuratSehat.bbColumn)
        End Function
        
        ''' <summary>
        ''' Last accessor of SuratSehatRow. It stores DBNull in bb.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetbbNull()
            Me(Me.tableSuratSehat.bbColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class KunjunganPasienRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' KunjunganPasienDataTable reference set once by the constructor and used by every
        ''' accessor below to reach its columns.
        ''' </summary>
        Private tableKunjunganPasien As KunjunganPasienDataTable
        
        ''' <summary>
        ''' Built from a DataRowBuilder like the other rows. MyBase.New binds the table before the
        ''' cast reads Me.Table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast throws InvalidCastException if the row was built for a table that is not a
            ' KunjunganPasienDataTable.
            Me.tableKunjunganPasien = CType(Me.Table,KunjunganPasienDataTable)
        End Sub
        
        ''' <summary>
        ''' Date accessor. DBNull becomes StrongTypingException, so call Istgl_regNull first when
        ''' the date may be empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tgl_reg() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKunjunganPasien.tgl_regColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tgl_reg' in table 'KunjunganPasien' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Date is stored with its time of day, so filtering rows by calendar day
                ' should compare the .Date part.
                Me(Me.tableKunjunganPasien.tgl_regColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' umum is read and written as a String. The getter throws on DBNull and passes empty
        ''' strings through unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property umum() As String
            Get
                Try 
                    Return CType(Me(Me.tableKunjunganPasien.umumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'umum' in table 'KunjunganPasien' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunjunganPasien.umumColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' gratis is also a String, read and written as is. This row does not interpret its text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gratis() As String
            Get
                Try 
                    Return CType(Me(Me.tableKunjunganPasien.gratisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gratis' in table 'KunjunganPasien' is DBNull.", e)
                End Try
            End Get
            Set
                ' umum and gratis are written independently. Setting one neither clears nor checks
                ' the other.
                Me(Me.tableKunjunganPasien.gratisColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True only for DBNull in tgl_reg.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Istgl_regNull() As Boolean
            Return Me.IsNull(Me.tableKunjunganPasien.tgl_regColumn)
        End Function
        
        ''' <summary>
        ''' The Date property always stores a real value, so this is the only way to empty tgl_reg.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Settgl_regNull()
            Me(Me.tableKunjunganPasien.tgl_regColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns False for any stored text, including an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsumumNull() As Boolean
            Return Me.IsNull(Me.tableKunjunganPasien.umumColumn)
        End Function
        
        ''' <summary>
        ''' Clears umum and leaves gratis as it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetumumNull()
            Me(Me.tableKunjunganPasien.umumColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test this before reading gratis, whose getter throws on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsgratisNull() As Boolean
            Return Me.IsNull(Me.tableKunjunganPasien.gratisColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in gratis through the indexer, so ColumnChanging and ColumnChanged fire
        ''' and an Unchanged row becomes Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetgratisNull()
            Me(Me.tableKunjunganPasien.gratisColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
