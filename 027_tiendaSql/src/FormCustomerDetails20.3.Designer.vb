Namespace tienda_Sql
Partial Class FormCustomerDetails20
    Inherits System.Windows.Forms.Form

    Friend WithEvents RemarkTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HomePageRichTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents ComboBoxCity As System.Windows.Forms.ComboBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents NumericUpDownPriceType As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelTaxType As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBoxVIP As System.Windows.Forms.TextBox
    Friend WithEvents ButtonADD As System.Windows.Forms.Button
    Friend WithEvents TextBoxADD As System.Windows.Forms.TextBox
    Friend WithEvents ButtonADDAdress As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConfigTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.ConfigTableAdapter
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label7 As System.Windows.Forms.Label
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
    Friend WithEvents ButtonFjson As Button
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
    Friend WithEvents Label24 As Label
    Friend WithEvents ComboBoxRegionISO As ComboBox
    Friend WithEvents TextBoxRegionISOcode As TextBox
    Friend WithEvents btnRefresh As ToolStripButton
    Friend WithEvents btnStar1 As Button
    Friend WithEvents btnStar0 As Button
    Friend WithEvents TextBox8 As TextBox
    Friend WithEvents TabPage6 As TabPage
    Friend WithEvents TextBoxCompanyNameII As TextBox
    Friend WithEvents TextBoxPostalCodeII As TextBox
    Friend WithEvents TextBoxPhoneII As TextBox
    Friend WithEvents TextBoxRegionII As TextBox
    Friend WithEvents TextBoxCityII As TextBox
    Friend WithEvents TextBoxTaxNumberII As TextBox
    Friend WithEvents TextBoxAddressII As TextBox
    Friend WithEvents CheckBoxHide As CheckBox
End Class
End Namespace
