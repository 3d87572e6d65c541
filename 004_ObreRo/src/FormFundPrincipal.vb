' Declares the controls of a DevExpress form as fields of a designer-maintained partial class,
' plus three private working fields at the end. The controls fall into groups for employer
' details, a related individual, a corporate mailing address, several "other" free-text entries,
' three sets of grid columns with lookup editors, and seven validation providers. Every control is
' declared WithEvents, so other parts of this partial class can attach handlers to them with
' Handles clauses. The DesignerGenerated attribute marks the class as one the Windows Forms
' designer writes to, so control fields are best added or renamed through the designer.
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Repository

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FormFundPrincipal
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Employer group fields, mostly in editor and label pairs. Renaming one means updating every
    ''' Handles clause and every reference elsewhere in the partial class.
    ''' </summary>
    Friend WithEvents CmbEmployerState As FendarenControls.FendarenLookUpEdit
    Friend WithEvents CmbEmployerCountry As FendarenControls.FendarenLookUpEdit
    Friend WithEvents CmbEmployerBusinessDetails As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TxtEmployerFax As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtEmployerContact As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtEmployerYearEmployed As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtEmployerDesignation As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtEmployerPostcode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtEmployerAddress As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtEmployerNatureOfBusiness As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtEmployerName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblEmployerFax As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblEmployerContact As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblEmployerYearEmployed As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblEmployerDesignation As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblEmployerCity As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblEmployerState As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblEmployerCountry As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblEmployerPostcode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblEmployerAddress As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblEmployerBusinessDetails As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblEmployerNatureOfBusiness As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblEmployerName As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Both radio groups are DevExpress RadioGroup controls. Their selected item is read through
    ''' EditValue or SelectedIndex rather than separate radio buttons.
    ''' </summary>
    Friend WithEvents RadioGrpMode As DevExpress.XtraEditors.RadioGroup
    ''' <summary>
    ''' GroupControl panels act as containers. Hiding or disabling one affects every control placed
    ''' inside it.
    ''' </summary>
    Friend WithEvents GroupControlAuthorizedSign As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControlIndividualRelation As DevExpress.XtraEditors.GroupControl
    Friend WithEvents CmbRelatedRelationship As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TxtRelatedName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblRelatedRelationship As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblRelatedName As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Plain Windows Forms TextBox, unlike the DevExpress TextEdit fields around it, so its value
    ''' comes from Text rather than EditValue.
    ''' </summary>
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents RadioGroup1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControlEmployer As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControlJointApplicantTax As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControlCorporateTax As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' A DXValidationProvider checks only the controls registered with it. Separate providers let
    ''' each section of the form be validated on its own by calling Validate on just that provider.
    ''' A control registered with more than one provider is checked by each of them.
    ''' </summary>
    Friend WithEvents dvpIndividual As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents dvpIndividual2 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents dvpIndividual3 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents dvpIndividual4 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents dvpCorporate As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents dvpCorporate2 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents dvpAmla As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    ''' <summary>
    ''' RepositoryItemLookUpEdit is an in-place editor that a grid column uses through its
    ''' ColumnEdit property, not a standalone control. The three column sets below (Gcpr, gc and
    ''' gcJA prefixes) share the same FundCode, Principal and ControlPerson layout, and there are
    ''' three lookups, one per set.
    ''' </summary>
    Friend WithEvents cmbReasonCPLookup As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GcprFundCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GcprPrincipal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GcprControlPerson As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcFundCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcPrincipal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcControlPerson As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmbReasonLookup As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents gcJAFundCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcJAPrincipal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcJAControlPerson As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmbReasonJALookup As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents GroupControlCorporateMailingAdd As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' Corporate mailing address group, built from lookup editors and text edits like the employer
    ''' address fields.
    ''' </summary>
    Friend WithEvents CmbCorporateMailCity As FendarenControls.FendarenLookUpEdit
    Friend WithEvents CmbCorporateMailState As FendarenControls.FendarenLookUpEdit
    Friend WithEvents CmbCorporateMailCountry As FendarenControls.FendarenLookUpEdit
    Friend WithEvents TxtCorporateMailPostcode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtCorporateMailAddress As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblCorporateMailCity As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblCorporateMailState As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblCorporateMailCountry As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Check boxes are CheckEdit controls whose Checked value is a Boolean. TxtOthersInvestment
    ''' holds free text next to them.
    ''' </summary>
    Friend WithEvents ChkUnitTrust As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkStock As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkBond As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TxtOthersInvestment As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' Free-text "other" entries, each paired with a label.
    ''' </summary>
    Friend WithEvents TxtOtherSourceOfIncome As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblOtherSourceOfIncome As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtOtherOccupation As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblOtherOccupation As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblOtherNationality As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtOtherRace As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblOtherRace As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtOtherMaritalStatus As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblOtherMaritalStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtOtherRelation As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtOtherBusinessDetails As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblOtherBusinessDetails As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtOtherJASourceOfIncome As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblOtherJASourceOfIncome As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtOtherStatus As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblOtherStatus As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Unlike the other "Other" fields, this one is a lookup editor rather than a TextEdit, so its
    ''' value comes from EditValue.
    ''' </summary>
    Friend WithEvents CmbOtherNationality As FendarenControls.FendarenLookUpEdit
    ''' <summary>
    ''' Single text entry with its label, declared outside the groups above.
    ''' </summary>
    Friend WithEvents TxtKwspCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblKwspCode As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' Dim at class level makes these three fields Private. Unlike the controls they are not
    ''' WithEvents. Until assigned, sigImage and sFundCode are Nothing and bAmla is False, so any
    ''' reader must allow for those defaults.
    ''' </summary>
    Dim sigImage As Image
    Dim bAmla As Boolean
    Dim sFundCode As String

End Class
