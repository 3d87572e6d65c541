Imports PelnoVik.RS_AutoWizard

''' <summary>
''' The record form of one configured wizard, opened by AutoWizard.ShowNewRecord: the wizard's
''' title and one labelled editor per field, with the field's tooltip and default value. A new
''' record (key "") lists the insertable fields, an existing one the editable fields.
''' </summary>
Public Class FormRecord

    Public Sub Init(ByVal dtWizard As dsClAutoWizard._AutoWizardDataTable, ByVal dtFields As dsClAutoWizard._AutoWizardFieldDataTable, ByVal v_sUserID As String, ByVal v_sKey As String)
        Text = dtWizard(0).AW_Title

        Dim iTop As Integer = 10
        For Each rowField As dsClAutoWizard._AutoWizardFieldRow In dtFields
            If If(v_sKey = "", rowField.AWF_Insertable, rowField.AWF_Editable) = 1 Then
                pnlFields.Controls.Add(New DevExpress.XtraEditors.LabelControl With {.Text = rowField.AWF_Title, .Location = New Point(10, iTop + 3)})
                Dim txtField As New DevExpress.XtraEditors.TextEdit With {.Name = rowField.AWF_FieldName, .Location = New Point(180, iTop), .Width = 260}
                If Not rowField.IsAWF_DefaultValueNull Then txtField.EditValue = rowField.AWF_DefaultValue
                If Not rowField.IsAWF_ToolTipNull Then txtField.ToolTip = rowField.AWF_ToolTip
                pnlFields.Controls.Add(txtField)
                iTop += 26
            End If
        Next
    End Sub

End Class
