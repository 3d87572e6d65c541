Namespace Global.FendarenControls

    ''' <summary>
    ''' The lookup the screens use: a LookUpEdit whose list (Properties.DataSource) is loaded only
    ''' when its button is pressed or text is typed into it, so a value set by code is often not
    ''' in the list yet.
    ''' </summary>
    Public Class FendarenLookUpEdit
        Inherits DevExpress.XtraEditors.LookUpEdit

        ''' <summary>
        ''' Makes v_Value the edit value. The edit shows the display text of the row whose key it
        ''' is, or the value itself while the list does not hold it.
        ''' </summary>
        Public Sub SetMyValue(ByVal v_Value As Object)
            Me.EditValue = v_Value
        End Sub

    End Class

End Namespace
