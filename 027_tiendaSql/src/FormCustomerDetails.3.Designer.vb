Namespace tienda_Sql
Partial Class FormCustomerDetails
    Inherits System.Windows.Forms.Form

    Friend WithEvents RemarkTextBox As TextBox
    Friend WithEvents HomePageRichTextBox As RichTextBox
    Friend WithEvents ComboBoxCity As ComboBox
    Friend WithEvents Button2 As Button
    Friend WithEvents Timer1 As Timer
    Friend WithEvents NumericUpDownPriceType As NumericUpDown
    Friend WithEvents LabelTaxType As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Button3 As Button
    Friend WithEvents TextBoxVIP As TextBox
    Friend WithEvents ButtonADD As Button
    Friend WithEvents TextBoxADD As TextBox
    Friend WithEvents ButtonADDAdress As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents ConfigBindingSource As BindingSource
    Friend WithEvents ConfigTableAdapter As jalvitiaDataSetTableAdapters.ConfigTableAdapter
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents Label7 As Label
    Friend WithEvents TextBoxEMP As TextBox
    Friend WithEvents ComboBoxRegion As ComboBox
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents TextBox6 As TextBox
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents DateTimePicker2 As DateTimePicker
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents TextBoxTaxNo2Address4 As TextBox
    Friend WithEvents LabelDG As LinkLabel
    Friend WithEvents ButtonUseBirthdayGift As Button
    Friend WithEvents TextBoxCountry As TextBox
    Friend WithEvents TextBoxTaxNumberAtt As TextBox
    Friend WithEvents TextBox5 As TextBox
    Friend WithEvents TextBoxEmail As TextBox
    Friend WithEvents DateTimePicker3 As DateTimePicker
    Friend WithEvents FaxTextBox As TextBox
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents TextBox9 As TextBox
    Friend WithEvents Label23 As Label
    Friend WithEvents ListBoxRegionAutoFill As ListBox
    Friend WithEvents ComboBoxRegionISO As ComboBox
    Friend WithEvents TextBoxRegionISOcode As TextBox
    Friend WithEvents btnRefresh As ToolStripButton
    Friend WithEvents btnStar1 As Button
    Friend WithEvents btnStar0 As Button
    Friend WithEvents TextBox8 As TextBox
    Friend WithEvents TabPage6 As TabPage
    Friend WithEvents CheckBoxHide As CheckBox
    Friend WithEvents TextBoxCountryII As TextBox
    Friend WithEvents TextBoxAddressFloorRoomII As TextBox
    Friend WithEvents TextBoxAddressNumberII As TextBox
    Friend WithEvents TextBoxUUID As TextBox
    Friend WithEvents TextBoxPostalCodeII As TextBox
    Friend WithEvents TextBoxPhoneII As TextBox
    Friend WithEvents TextBoxRegionII As TextBox
    Friend WithEvents TextBoxCityII As TextBox
    Friend WithEvents TextBoxTaxNumberII As TextBox
End Class
End Namespace
