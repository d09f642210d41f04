Namespace tienda_Sql
Partial Class FormConfigOld
    Inherits System.Windows.Forms.Form

    Friend WithEvents PrintCHNTICKETComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents AutoLoginCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButtonCusTim As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonAll As System.Windows.Forms.RadioButton
    Friend WithEvents DateTimePickerEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePickerStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownAutobakNumber As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBoxAutobak As System.Windows.Forms.CheckBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownAutobakDay As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBoxFeiyong As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxKucun As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDaijinquan As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxXiaoshou As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxJinhuo As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxShangpin As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxKuhu As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxXiaoshoutongji As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxJinhuoTongji As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxNoFapiao As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents jalvitiaDataSet As tienda_Sql.jalvitiaDataSet
    Friend WithEvents ButtonREG As System.Windows.Forms.Button
    Friend WithEvents TextBoxCompanyName2 As System.Windows.Forms.TextBox
    Friend WithEvents PrintTaxDetailsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxTicketChn As System.Windows.Forms.CheckBox
    Friend WithEvents TabPageOrders As System.Windows.Forms.TabPage
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxTax As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxUnitPrice As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDiscount As System.Windows.Forms.CheckBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxQuantity As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxProductID As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxProductName As System.Windows.Forms.CheckBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents TextBoxINVOICE_PERCENTN As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPrnOneLineWordsN As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxPrnA4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxFacturaNoStock As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CheckBoxStockEdit As System.Windows.Forms.CheckBox
    Friend WithEvents Orders_CheckBoxDtoOnTicket As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxAutoFillCash As System.Windows.Forms.CheckBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownEndTicket As System.Windows.Forms.NumericUpDown
    Friend WithEvents DSP_ListBoxSerialPortNames As System.Windows.Forms.ComboBox
    Friend WithEvents DSP_Label23 As System.Windows.Forms.Label
    Friend WithEvents DSP_TextBoxTestDisp As System.Windows.Forms.TextBox

End Class
End Namespace
