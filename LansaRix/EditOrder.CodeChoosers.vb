' Lets the user pick bank, nominal and tax codes for the order from modal chooser dialogs, and
' enables or disables the invoice SOP type box according to the insert mode. Each chooser gets the
' current job and the box's text, and writes its selected row back into the box.
Imports DataStreams
Imports QuameVo.Licensing

Partial Public Class EditOrder
    Inherits System.Windows.Forms.Form

#Region "Row Level Editing"

    Private Sub TextBox36_EditorButtonClick(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles TextBox36.EditorButtonClick
        Dim BankAccountChooser As New BankAccountChooser(Job, TextBox36.Text)
        ' The text changes only when the dialog returns OK and its grid has an active row, so
        ' cancelling or selecting nothing keeps the old value.
        If BankAccountChooser.ShowDialog(Me) = Windows.Forms.DialogResult.OK AndAlso Not BankAccountChooser.UltraGrid1.ActiveRow Is Nothing Then
            TextBox36.Text = BankAccountChooser.UltraGrid1.ActiveRow.Cells("ACCOUNT_REF").Text
        End If
        ' ShowDialog does not dispose the form, so it is closed and disposed here.
        BankAccountChooser.Close()
        BankAccountChooser.Dispose()
    End Sub

    Private Sub ChooseNominalCode(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles TextBox33.EditorButtonClick, TextBox44.EditorButtonClick
        ' This handler serves two editors, and the sender tells which box to read and update.
        Dim TextBox As Infragistics.Win.UltraWinEditors.UltraTextEditor = DirectCast(sender, Infragistics.Win.UltraWinEditors.UltraTextEditor)
        Dim NominalCodeChooser As New NominalCodeChooser(Job, TextBox.Text)
        If NominalCodeChooser.ShowDialog(Me) = Windows.Forms.DialogResult.OK AndAlso Not NominalCodeChooser.UltraGrid1.ActiveRow Is Nothing Then
            TextBox.Text = NominalCodeChooser.UltraGrid1.ActiveRow.Cells("ACCOUNT_REF").Text
        End If
        NominalCodeChooser.Close()
        NominalCodeChooser.Dispose()
    End Sub

    Private Sub ChooseTaxCode(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles TextBox26.EditorButtonClick, TextBox50.EditorButtonClick
        Dim TextBox As Infragistics.Win.UltraWinEditors.UltraTextEditor = DirectCast(sender, Infragistics.Win.UltraWinEditors.UltraTextEditor)
        Dim TaxCodeChooser As New TaxCodeChooser(Job, TextBox.Text)
        If TaxCodeChooser.ShowDialog(Me) = Windows.Forms.DialogResult.OK AndAlso Not TaxCodeChooser.UltraGrid1.ActiveRow Is Nothing Then
            ' Tax codes come from the VALUE cell, while bank and nominal codes use ACCOUNT_REF.
            TextBox.Text = TaxCodeChooser.UltraGrid1.ActiveRow.Cells("VALUE").Text
        End If
        TaxCodeChooser.Close()
        TaxCodeChooser.Dispose()
    End Sub

#End Region


    Private Sub LstInsertAs_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LstInsertAs.ValueChanged
        ' The comparison ignores case, so "Transaction" or "pop" disables the box and any other
        ' value enables it.
        Me.TxtInvoiceSopType.Enabled = (Me.LstInsertAs.Value.ToString().ToUpper() <> "TRANSACTION" And Me.LstInsertAs.Value.ToString().ToUpper() <> "POP")
    End Sub

End Class
