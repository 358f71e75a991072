' Null helpers and child-row lookups for one row of the SalesRecord table. For each optional
' column there is a pair of members: IsXNull asks the row whether that column holds DBNull, and
' SetXNull writes DBNull into it. Both reach the column through tableSalesRecord, so they act on
' the same DataColumn object the row's table defines. GetSopRecordRows and GetInvoiceRecordRows
' follow two named relations from this row to its order rows and invoice rows in the same dataset.
' Each lookup gives back an array, never Nothing.
Option Strict Off
Option Explicit On

Imports System.ComponentModel.Design
Imports System.Xml.Serialization

Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SalesRecordRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Writing DBNull through the row's column indexer takes the same path as any other value.
        ''' ColumnChanging and ColumnChanged fire, and an Unchanged row becomes Modified. A column
        ''' whose AllowDBNull is False rejects the value with NoNullAllowedException, either at once
        ''' or at EndEdit if the row is being edited.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRECORD_MODIFY_DATENull()
            ' Convert.DBNull is the same DBNull.Value instance that DataRow.IsNull checks for. So
            ' calling SetRECORD_MODIFY_DATENull and then testing the column with IsNull gives
            ' True.
            Me(Me.tableSalesRecord.RECORD_MODIFY_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Only DBNull counts as null here. A SALES_REP holding blank text, or a numeric column
        ''' holding 0, makes these Is...Null methods return False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSALES_REPNull() As Boolean
            ' IsNull reads the row's default version. On a row under BeginEdit it sees the
            ' proposed value, not the committed one, so a SetXNull made during the edit already
            ' shows as True.
            Return Me.IsNull(Me.tableSalesRecord.SALES_REPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSALES_REPNull()
            Me(Me.tableSalesRecord.SALES_REPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSEND_INVOICES_ELECTRONICALLYNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.SEND_INVOICES_ELECTRONICALLYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSEND_INVOICES_ELECTRONICALLYNull()
            ' Clearing a column this way on an Added row leaves the row Added; only a row that was
            ' Unchanged moves to Modified. RejectChanges brings the committed value back.
            Me(Me.tableSalesRecord.SEND_INVOICES_ELECTRONICALLYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSEND_LETTERS_ELECTRONICALLYNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.SEND_LETTERS_ELECTRONICALLYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSEND_LETTERS_ELECTRONICALLYNull()
            Me(Me.tableSalesRecord.SEND_LETTERS_ELECTRONICALLYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSETTLEMENT_DISC_RATENull() As Boolean
            ' A null rate is not a rate of 0. After SetSETTLEMENT_DISC_RATENull this returns True,
            ' while storing 0 in the column leaves it False.
            Return Me.IsNull(Me.tableSalesRecord.SETTLEMENT_DISC_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSETTLEMENT_DISC_RATENull()
            Me(Me.tableSalesRecord.SETTLEMENT_DISC_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSETTLEMENT_DUE_DAYSNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.SETTLEMENT_DUE_DAYSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSETTLEMENT_DUE_DAYSNull()
            Me(Me.tableSalesRecord.SETTLEMENT_DUE_DAYSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTELEPHONENull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.TELEPHONEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTELEPHONENull()
            Me(Me.tableSalesRecord.TELEPHONEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTELEPHONE_2Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.TELEPHONE_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTELEPHONE_2Null()
            Me(Me.tableSalesRecord.TELEPHONE_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTERMSNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.TERMSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTERMSNull()
            Me(Me.tableSalesRecord.TERMSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTERMS_AGREED_FLAGNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.TERMS_AGREED_FLAGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTERMS_AGREED_FLAGNull()
            Me(Me.tableSalesRecord.TERMS_AGREED_FLAGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTRADE_CONTACTNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.TRADE_CONTACTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTRADE_CONTACTNull()
            Me(Me.tableSalesRecord.TRADE_CONTACTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTURNOVER_MTDNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.TURNOVER_MTDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTURNOVER_MTDNull()
            ' Clearing a column counts as a change, so a later GetChanges on the dataset includes
            ' this row even if no other column changed.
            Me(Me.tableSalesRecord.TURNOVER_MTDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTURNOVER_YTDNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.TURNOVER_YTDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTURNOVER_YTDNull()
            Me(Me.tableSalesRecord.TURNOVER_YTDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVAT_REG_NUMBERNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.VAT_REG_NUMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVAT_REG_NUMBERNull()
            ' If AcceptChanges runs after this, DBNull becomes the committed value, and
            ' RejectChanges no longer restores the old number.
            Me(Me.tableSalesRecord.VAT_REG_NUMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWWWNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.WWWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWWWNull()
            Me(Me.tableSalesRecord.WWWColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns the SopRecord rows whose key columns match this row under the
        ''' FK_SalesRecord_SopRecord relation. The relation is looked up by name among this row's
        ''' table's ChildRelations.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetSopRecordRows() As SopRecordRow()
            ' The relation collection's name indexer gives Nothing for a name it does not hold
            ' rather than throwing, which is what lets this test pick the empty result.
            If (Me.Table.ChildRelations("FK_SalesRecord_SopRecord") Is Nothing) Then
                ' The (-1) is the upper bound, so this is an array of zero rows. A For Each over
                ' the result runs no times, and callers need no Nothing check.
                Return New SopRecordRow(-1) {}
            Else
                ' The relation is fetched by name a second time. GetChildRows matches child rows
                ' on the relation's key columns using each row's default version, so a sales
                ' record with no orders gives a zero-length array.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_SalesRecord_SopRecord")),SopRecordRow())
            End If
        End Function
        
        ''' <summary>
        ''' Same pattern for invoices through FK_SalesRecord_InvoiceRecord; one SalesRecord row can
        ''' have any number of invoice rows, including none.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetInvoiceRecordRows() As InvoiceRecordRow()
            If (Me.Table.ChildRelations("FK_SalesRecord_InvoiceRecord") Is Nothing) Then
                Return New InvoiceRecordRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_SalesRecord_InvoiceRecord")),InvoiceRecordRow())
            End If
        End Function
    End Class
    
End Class
