Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormConfigA4Factura
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New ComponentModel.Container()
        Panel3 = New Panel()
        LabelIva2 = New Label()
        Label6 = New Label()
        LabelLineNo = New Label()
        Label_CANTI = New Label()
        Label_PRE = New Label()
        Label_NAME = New Label()
        Label_SUBTOTAL = New Label()
        Label_REF = New Label()
        Labe_COD = New Label()
        Label2 = New Label()
        Label3 = New Label()
        Label4 = New Label()
        Label5 = New Label()
        Label14 = New Label()
        Label15 = New Label()
        Label13 = New Label()
        Label12 = New Label()
        Label11 = New Label()
        LabelFormat = New Label()
        Panel2 = New Panel()
        Label10 = New Label()
        ShapeContainer1 = New PowerPacks.ShapeContainer()
        LineShape1 = New PowerPacks.LineShape()
        Label8 = New Label()
        ButtonApply = New Button()
        Label9 = New Label()
        LabelTotal = New Label()
        Label7 = New Label()
        CheckBox16_LineNo = New CheckBox()
        Panel1 = New Panel()
        Label16 = New Label()
        CheckBox17_remark = New CheckBox()
        LabelRemark = New Label()
        ButtonDefecto = New Button()
        Label18 = New Label()
        Panel4 = New Panel()
        PictureBox1 = New PictureBox()
        LabelIva = New Label()
        Label23 = New Label()
        Label21 = New Label()
        Label22 = New Label()
        Label19 = New Label()
        Label20 = New Label()
        ButtonSugencia = New Button()
        CheckBox7_3units = New CheckBox()
        CheckBox6_2codes = New CheckBox()
        CheckBox5_tab_d_s = New CheckBox()
        CheckBox4_tab_s = New CheckBox()
        CheckBox3_cus_s = New CheckBox()
        CheckBox2_head_s = New CheckBox()
        CheckBox1_head = New CheckBox()
        NumericUpDown1011 = New NumericUpDown()
        NumericUpDown15_Total_d = New NumericUpDown()
        NumericUpDown14_subtotal_d = New NumericUpDown()
        NumericUpDown0809 = New NumericUpDown()
        NumericUpDown13_prc_d = New NumericUpDown()
        NumericUpDown12_can_d = New NumericUpDown()
        TextBoxAlbformat = New TextBox()
        TimerAutoNoOnTop = New Timer(components)
        CheckBox18_pre_ivainc = New CheckBox()
        CheckBox19_logo = New CheckBox()
        Label_15_total_Dec = New Label()
        Label_14_subtotal_Dec = New Label()
        Label_13_Price_Dec = New Label()
        Label_12_Quantly_Dec = New Label()
        Label_1011_font = New Label()
        Label_89Line = New Label()
        CheckBox21_butos = New CheckBox()
        CheckBox20_reserva = New CheckBox()
        ComboBox_CheckBox22_Pname = New ComboBox()
        CheckBox22_Pname = New CheckBox()
        CheckBoxIBEE = New CheckBox()
        LinkLabel1 = New LinkLabel()
        CheckBox25_计算空箱 = New CheckBox()
        CheckBox24_计算浓酒 = New CheckBox()
        LinkLabel2 = New LinkLabel()
        Panel3.SuspendLayout()
        Panel2.SuspendLayout()
        Panel1.SuspendLayout()
        Panel4.SuspendLayout()
        CType(PictureBox1, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDown1011, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDown15_Total_d, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDown14_subtotal_d, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDown0809, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDown13_prc_d, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDown12_can_d, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' Panel3
        ' 
        Panel3.BorderStyle = BorderStyle.FixedSingle
        Panel3.Controls.Add(LabelIva2)
        Panel3.Controls.Add(Label6)
        Panel3.Controls.Add(LabelLineNo)
        Panel3.Controls.Add(Label_CANTI)
        Panel3.Controls.Add(Label_PRE)
        Panel3.Controls.Add(Label_NAME)
        Panel3.Controls.Add(Label_SUBTOTAL)
        Panel3.Controls.Add(Label_REF)
        Panel3.Controls.Add(Labe_COD)
        Panel3.Location = New Point(18, 200)
        Panel3.Name = "Panel3"
        Panel3.Size = New Size(555, 253)
        Panel3.TabIndex = 55
        ' 
        ' LabelIva2
        ' 
        LabelIva2.BackColor = Color.White
        LabelIva2.Location = New Point(523, 0)
        LabelIva2.Name = "LabelIva2"
        LabelIva2.Size = New Size(29, 52)
        LabelIva2.TabIndex = 35
        LabelIva2.Text = "0.21"
        LabelIva2.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label6
        ' 
        Label6.AutoSize = True
        Label6.Location = New Point(338, 51)
        Label6.Name = "Label6"
        Label6.Size = New Size(23, 12)
        Label6.TabIndex = 34
        Label6.Text = "1箱"
        ' 
        ' LabelLineNo
        ' 
        LabelLineNo.BackColor = Color.White
        LabelLineNo.Location = New Point(1, -1)
        LabelLineNo.Name = "LabelLineNo"
        LabelLineNo.Size = New Size(15, 52)
        LabelLineNo.TabIndex = 33
        LabelLineNo.Text = "1"
        LabelLineNo.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label_CANTI
        ' 
        Label_CANTI.BackColor = Color.White
        Label_CANTI.Location = New Point(353, -1)
        Label_CANTI.Name = "Label_CANTI"
        Label_CANTI.Size = New Size(55, 52)
        Label_CANTI.TabIndex = 22
        Label_CANTI.Text = "10"
        Label_CANTI.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label_PRE
        ' 
        Label_PRE.BackColor = Color.White
        Label_PRE.Location = New Point(408, -1)
        Label_PRE.Name = "Label_PRE"
        Label_PRE.Size = New Size(56, 52)
        Label_PRE.TabIndex = 23
        Label_PRE.Text = "82.65"
        Label_PRE.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label_NAME
        ' 
        Label_NAME.BackColor = Color.White
        Label_NAME.Location = New Point(183, -1)
        Label_NAME.Name = "Label_NAME"
        Label_NAME.Size = New Size(179, 52)
        Label_NAME.TabIndex = 19
        Label_NAME.Text = "Ropa chica 女式衣服"
        Label_NAME.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label_SUBTOTAL
        ' 
        Label_SUBTOTAL.BackColor = Color.White
        Label_SUBTOTAL.Location = New Point(464, -1)
        Label_SUBTOTAL.Name = "Label_SUBTOTAL"
        Label_SUBTOTAL.Size = New Size(59, 52)
        Label_SUBTOTAL.TabIndex = 24
        Label_SUBTOTAL.Text = "826.50"
        Label_SUBTOTAL.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label_REF
        ' 
        Label_REF.BackColor = Color.White
        Label_REF.Location = New Point(1, -1)
        Label_REF.Name = "Label_REF"
        Label_REF.Size = New Size(71, 52)
        Label_REF.TabIndex = 31
        Label_REF.Text = "10081"
        Label_REF.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Labe_COD
        ' 
        Labe_COD.BackColor = Color.White
        Labe_COD.Location = New Point(70, -1)
        Labe_COD.Name = "Labe_COD"
        Labe_COD.Size = New Size(113, 52)
        Labe_COD.TabIndex = 32
        Labe_COD.Text = "8431164510081"
        Labe_COD.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label2
        ' 
        Label2.BackColor = Color.White
        Label2.Location = New Point(89, 182)
        Label2.Name = "Label2"
        Label2.Size = New Size(113, 19)
        Label2.TabIndex = 54
        Label2.Text = "COD.BARRA"
        Label2.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label3
        ' 
        Label3.BackColor = Color.White
        Label3.Location = New Point(18, 182)
        Label3.Name = "Label3"
        Label3.Size = New Size(71, 19)
        Label3.TabIndex = 53
        Label3.Text = "REF.CAJA"
        Label3.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label4
        ' 
        Label4.BackColor = Color.White
        Label4.Location = New Point(483, 182)
        Label4.Name = "Label4"
        Label4.Size = New Size(59, 19)
        Label4.TabIndex = 52
        Label4.Text = "SUBTOTAL"
        Label4.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label5
        ' 
        Label5.BackColor = Color.White
        Label5.Location = New Point(427, 182)
        Label5.Name = "Label5"
        Label5.Size = New Size(56, 19)
        Label5.TabIndex = 51
        Label5.Text = "PRE/U"
        Label5.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label14
        ' 
        Label14.BackColor = Color.White
        Label14.Location = New Point(371, 182)
        Label14.Name = "Label14"
        Label14.Size = New Size(56, 19)
        Label14.TabIndex = 50
        Label14.Text = "CANT"
        Label14.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label15
        ' 
        Label15.BackColor = Color.White
        Label15.Location = New Point(202, 182)
        Label15.Name = "Label15"
        Label15.Size = New Size(179, 19)
        Label15.TabIndex = 49
        Label15.Text = "ARTICULO"
        Label15.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label13
        ' 
        Label13.AutoSize = True
        Label13.Location = New Point(389, 137)
        Label13.Name = "Label13"
        Label13.Size = New Size(149, 12)
        Label13.TabIndex = 48
        Label13.Text = "FECHA:  17/5/2013  18:35"
        ' 
        ' Label12
        ' 
        Label12.AutoSize = True
        Label12.Location = New Point(230, 137)
        Label12.Name = "Label12"
        Label12.Size = New Size(59, 12)
        Label12.TabIndex = 47
        Label12.Text = "PAG:  1/1"
        ' 
        ' Label11
        ' 
        Label11.AutoSize = True
        Label11.Location = New Point(18, 137)
        Label11.Name = "Label11"
        Label11.Size = New Size(71, 12)
        Label11.TabIndex = 46
        Label11.Text = "FACTURA:  2"
        ' 
        ' LabelFormat
        ' 
        LabelFormat.AutoSize = True
        LabelFormat.Location = New Point(18, 17)
        LabelFormat.Name = "LabelFormat"
        LabelFormat.Size = New Size(53, 12)
        LabelFormat.TabIndex = 47
        LabelFormat.Text = "格式代码"
        ' 
        ' Panel2
        ' 
        Panel2.BackColor = Color.White
        Panel2.Controls.Add(Label10)
        Panel2.Location = New Point(328, 38)
        Panel2.Name = "Panel2"
        Panel2.Size = New Size(196, 72)
        Panel2.TabIndex = 43
        ' 
        ' Label10
        ' 
        Label10.AutoSize = True
        Label10.Location = New Point(14, 7)
        Label10.Name = "Label10"
        Label10.Size = New Size(173, 60)
        Label10.TabIndex = 1
        Label10.Text = "COD.CLIENTE:   22" & vbCrLf & "CLIENTE EJEMPLO C.B." & vbCrLf & "E-12345678" & vbCrLf & "C./MUESTRA  65 SEVILLA. ESPANA" & vbCrLf & "TEL.CLIEN:  93333333"
        ' 
        ' ShapeContainer1
        ' 
        ShapeContainer1.Location = New Point(0, 0)
        ShapeContainer1.Margin = New Padding(0)
        ShapeContainer1.Name = "ShapeContainer1"
        ShapeContainer1.Shapes.AddRange(New PowerPacks.Shape() {LineShape1})
        ShapeContainer1.Size = New Size(592, 592)
        ShapeContainer1.TabIndex = 62
        ShapeContainer1.TabStop = False
        ' 
        ' LineShape1
        ' 
        LineShape1.Name = "LineShape1"
        LineShape1.X1 = 18
        LineShape1.X2 = 542
        LineShape1.Y1 = 121
        LineShape1.Y2 = 121
        ' 
        ' Label8
        ' 
        Label8.AutoSize = True
        Label8.Location = New Point(17, 30)
        Label8.Name = "Label8"
        Label8.Size = New Size(113, 48)
        Label8.TabIndex = 1
        Label8.Text = "B-12345678" & vbCrLf & "C./EJEMPLO 1,BAJO " & vbCrLf & "MADRID. ESPANA" & vbCrLf & "TEL 910000000"
        ' 
        ' ButtonApply
        ' 
        ButtonApply.Enabled = False
        ButtonApply.Location = New Point(474, 11)
        ButtonApply.Name = "ButtonApply"
        ButtonApply.Size = New Size(43, 23)
        ButtonApply.TabIndex = 65
        ButtonApply.Text = "应用"
        ButtonApply.UseVisualStyleBackColor = True
        ' 
        ' Label9
        ' 
        Label9.AutoSize = True
        Label9.Font = New Font("宋体", 22F, FontStyle.Bold, GraphicsUnit.Point, CByte(134))
        Label9.Location = New Point(367, 5)
        Label9.Name = "Label9"
        Label9.Size = New Size(125, 30)
        Label9.TabIndex = 45
        Label9.Text = "FACTURA"
        ' 
        ' LabelTotal
        ' 
        LabelTotal.BackColor = Color.White
        LabelTotal.Font = New Font("宋体", 12F)
        LabelTotal.Location = New Point(439, 486)
        LabelTotal.Name = "LabelTotal"
        LabelTotal.Size = New Size(134, 23)
        LabelTotal.TabIndex = 44
        LabelTotal.Text = "300.00"
        LabelTotal.TextAlign = ContentAlignment.TopRight
        ' 
        ' Label7
        ' 
        Label7.AutoSize = True
        Label7.Font = New Font("黑体", 11F, FontStyle.Bold, GraphicsUnit.Point, CByte(134))
        Label7.Location = New Point(15, 9)
        Label7.Name = "Label7"
        Label7.Size = New Size(214, 15)
        Label7.TabIndex = 0
        Label7.Text = "RENNONO INFORMATICA S.L."
        ' 
        ' CheckBox16_LineNo
        ' 
        CheckBox16_LineNo.AutoSize = True
        CheckBox16_LineNo.Location = New Point(654, 448)
        CheckBox16_LineNo.Name = "CheckBox16_LineNo"
        CheckBox16_LineNo.Size = New Size(126, 16)
        CheckBox16_LineNo.TabIndex = 66
        CheckBox16_LineNo.Text = "16.显示内容行序号"
        CheckBox16_LineNo.UseVisualStyleBackColor = True
        ' 
        ' Panel1
        ' 
        Panel1.BackColor = Color.White
        Panel1.Controls.Add(Label8)
        Panel1.Controls.Add(Label7)
        Panel1.Location = New Point(10, 39)
        Panel1.Name = "Panel1"
        Panel1.Size = New Size(245, 87)
        Panel1.TabIndex = 42
        ' 
        ' Label16
        ' 
        Label16.AutoSize = True
        Label16.BackColor = Color.White
        Label16.Font = New Font("宋体", 9F)
        Label16.Location = New Point(127, 477)
        Label16.Name = "Label16"
        Label16.Size = New Size(275, 36)
        Label16.TabIndex = 56
        Label16.Text = "21% : 79.24    21% : 16.64    Req 5.2% : 4.12" & vbCrLf & "10% : 89.77    10% :  8.98    Req 1.4% : 1.26" & vbCrLf & " 4% : 95.69     4% :  3.83    Req 0.5% : 0.48"
        ' 
        ' CheckBox17_remark
        ' 
        CheckBox17_remark.AutoSize = True
        CheckBox17_remark.Location = New Point(654, 477)
        CheckBox17_remark.Name = "CheckBox17_remark"
        CheckBox17_remark.Size = New Size(90, 16)
        CheckBox17_remark.TabIndex = 67
        CheckBox17_remark.Text = "17.显示备注"
        CheckBox17_remark.UseVisualStyleBackColor = True
        ' 
        ' LabelRemark
        ' 
        LabelRemark.AutoSize = True
        LabelRemark.Location = New Point(18, 541)
        LabelRemark.Name = "LabelRemark"
        LabelRemark.Size = New Size(245, 24)
        LabelRemark.TabIndex = 63
        LabelRemark.Text = "Nota:" & vbCrLf & "   articulo rebaja no aceptamos devulove"
        ' 
        ' ButtonDefecto
        ' 
        ButtonDefecto.Location = New Point(425, 12)
        ButtonDefecto.Name = "ButtonDefecto"
        ButtonDefecto.Size = New Size(43, 23)
        ButtonDefecto.TabIndex = 63
        ButtonDefecto.Text = "默认"
        ButtonDefecto.UseVisualStyleBackColor = True
        ' 
        ' Label18
        ' 
        Label18.BackColor = Color.White
        Label18.BorderStyle = BorderStyle.FixedSingle
        Label18.Font = New Font("宋体", 9F)
        Label18.Location = New Point(121, 456)
        Label18.Name = "Label18"
        Label18.Size = New Size(81, 16)
        Label18.TabIndex = 61
        Label18.Text = "BASE IVA"
        ' 
        ' Panel4
        ' 
        Panel4.BackColor = Color.White
        Panel4.Controls.Add(PictureBox1)
        Panel4.Controls.Add(Panel3)
        Panel4.Controls.Add(LabelIva)
        Panel4.Controls.Add(Label23)
        Panel4.Controls.Add(Label21)
        Panel4.Controls.Add(Label22)
        Panel4.Controls.Add(LabelRemark)
        Panel4.Controls.Add(Label18)
        Panel4.Controls.Add(Label19)
        Panel4.Controls.Add(Label20)
        Panel4.Controls.Add(Label16)
        Panel4.Controls.Add(Label2)
        Panel4.Controls.Add(Label3)
        Panel4.Controls.Add(Label4)
        Panel4.Controls.Add(Label5)
        Panel4.Controls.Add(Label14)
        Panel4.Controls.Add(Label15)
        Panel4.Controls.Add(Label13)
        Panel4.Controls.Add(Label12)
        Panel4.Controls.Add(Label11)
        Panel4.Controls.Add(Panel2)
        Panel4.Controls.Add(Label9)
        Panel4.Controls.Add(LabelTotal)
        Panel4.Controls.Add(Panel1)
        Panel4.Controls.Add(ShapeContainer1)
        Panel4.Location = New Point(14, 41)
        Panel4.Name = "Panel4"
        Panel4.Size = New Size(592, 592)
        Panel4.TabIndex = 64
        ' 
        ' PictureBox1
        ' 
        PictureBox1.Image = My.Resources.Resources.RennonoLOGO2
        PictureBox1.Location = New Point(10, 6)
        PictureBox1.Name = "PictureBox1"
        PictureBox1.Size = New Size(120, 39)
        PictureBox1.SizeMode = PictureBoxSizeMode.Zoom
        PictureBox1.TabIndex = 69
        PictureBox1.TabStop = False
        PictureBox1.Visible = False
        ' 
        ' LabelIva
        ' 
        LabelIva.BackColor = Color.White
        LabelIva.Location = New Point(542, 182)
        LabelIva.Name = "LabelIva"
        LabelIva.Size = New Size(29, 19)
        LabelIva.TabIndex = 64
        LabelIva.Text = "IVA"
        LabelIva.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label23
        ' 
        Label23.BackColor = Color.White
        Label23.BorderStyle = BorderStyle.FixedSingle
        Label23.Font = New Font("宋体", 9F)
        Label23.Location = New Point(295, 456)
        Label23.Name = "Label23"
        Label23.Size = New Size(45, 16)
        Label23.TabIndex = 67
        Label23.Text = "% Req"
        ' 
        ' Label21
        ' 
        Label21.BackColor = Color.White
        Label21.BorderStyle = BorderStyle.FixedSingle
        Label21.Font = New Font("宋体", 9F)
        Label21.Location = New Point(346, 456)
        Label21.Name = "Label21"
        Label21.Size = New Size(87, 16)
        Label21.TabIndex = 66
        Label21.Text = "IMPORTA Req"
        ' 
        ' Label22
        ' 
        Label22.BackColor = Color.White
        Label22.BorderStyle = BorderStyle.FixedSingle
        Label22.Font = New Font("宋体", 9F)
        Label22.Location = New Point(208, 456)
        Label22.Name = "Label22"
        Label22.Size = New Size(81, 16)
        Label22.TabIndex = 65
        Label22.Text = "IMPORTA IVA"
        ' 
        ' Label19
        ' 
        Label19.BackColor = Color.White
        Label19.BorderStyle = BorderStyle.FixedSingle
        Label19.Font = New Font("宋体", 9F)
        Label19.Location = New Point(69, 456)
        Label19.Name = "Label19"
        Label19.Size = New Size(46, 16)
        Label19.TabIndex = 60
        Label19.Text = "DTO."
        ' 
        ' Label20
        ' 
        Label20.BackColor = Color.White
        Label20.BorderStyle = BorderStyle.FixedSingle
        Label20.Font = New Font("宋体", 9F)
        Label20.Location = New Point(439, 456)
        Label20.Name = "Label20"
        Label20.Size = New Size(134, 16)
        Label20.TabIndex = 59
        Label20.Text = "TOTAL: "
        ' 
        ' ButtonSugencia
        ' 
        ButtonSugencia.Location = New Point(373, 12)
        ButtonSugencia.Name = "ButtonSugencia"
        ButtonSugencia.Size = New Size(43, 23)
        ButtonSugencia.TabIndex = 62
        ButtonSugencia.Text = "推荐"
        ButtonSugencia.UseVisualStyleBackColor = True
        ' 
        ' CheckBox7_3units
        ' 
        CheckBox7_3units.AutoSize = True
        CheckBox7_3units.Location = New Point(654, 215)
        CheckBox7_3units.Name = "CheckBox7_3units"
        CheckBox7_3units.Size = New Size(150, 16)
        CheckBox7_3units.TabIndex = 61
        CheckBox7_3units.Text = "7.使用3个单位: 1=显示"
        CheckBox7_3units.UseVisualStyleBackColor = True
        ' 
        ' CheckBox6_2codes
        ' 
        CheckBox6_2codes.AutoSize = True
        CheckBox6_2codes.Location = New Point(654, 186)
        CheckBox6_2codes.Name = "CheckBox6_2codes"
        CheckBox6_2codes.Size = New Size(168, 16)
        CheckBox6_2codes.TabIndex = 60
        CheckBox6_2codes.Text = "6.条码和用户编号: 1=显示"
        CheckBox6_2codes.UseVisualStyleBackColor = True
        ' 
        ' CheckBox5_tab_d_s
        ' 
        CheckBox5_tab_d_s.AutoSize = True
        CheckBox5_tab_d_s.Location = New Point(654, 157)
        CheckBox5_tab_d_s.Name = "CheckBox5_tab_d_s"
        CheckBox5_tab_d_s.Size = New Size(120, 16)
        CheckBox5_tab_d_s.TabIndex = 59
        CheckBox5_tab_d_s.Text = "5.内容" & vbTab & ": 1=有边框"
        CheckBox5_tab_d_s.UseVisualStyleBackColor = True
        ' 
        ' CheckBox4_tab_s
        ' 
        CheckBox4_tab_s.AutoSize = True
        CheckBox4_tab_s.Location = New Point(654, 128)
        CheckBox4_tab_s.Name = "CheckBox4_tab_s"
        CheckBox4_tab_s.Size = New Size(120, 16)
        CheckBox4_tab_s.TabIndex = 58
        CheckBox4_tab_s.Text = "4.表头" & vbTab & ": 1=有边框"
        CheckBox4_tab_s.UseVisualStyleBackColor = True
        ' 
        ' CheckBox3_cus_s
        ' 
        CheckBox3_cus_s.AutoSize = True
        CheckBox3_cus_s.Location = New Point(654, 99)
        CheckBox3_cus_s.Name = "CheckBox3_cus_s"
        CheckBox3_cus_s.Size = New Size(120, 16)
        CheckBox3_cus_s.TabIndex = 57
        CheckBox3_cus_s.Text = "3.客户" & vbTab & ": 1=有边框"
        CheckBox3_cus_s.UseVisualStyleBackColor = True
        ' 
        ' CheckBox2_head_s
        ' 
        CheckBox2_head_s.AutoSize = True
        CheckBox2_head_s.Location = New Point(654, 70)
        CheckBox2_head_s.Name = "CheckBox2_head_s"
        CheckBox2_head_s.Size = New Size(120, 16)
        CheckBox2_head_s.TabIndex = 56
        CheckBox2_head_s.Text = "2.抬头" & vbTab & ": 1=有边框"
        CheckBox2_head_s.UseVisualStyleBackColor = True
        ' 
        ' CheckBox1_head
        ' 
        CheckBox1_head.AutoSize = True
        CheckBox1_head.Location = New Point(654, 41)
        CheckBox1_head.Name = "CheckBox1_head"
        CheckBox1_head.Size = New Size(108, 16)
        CheckBox1_head.TabIndex = 55
        CheckBox1_head.Text = "1.抬头" & vbTab & "：1=显示"
        CheckBox1_head.UseVisualStyleBackColor = True
        ' 
        ' NumericUpDown1011
        ' 
        NumericUpDown1011.Font = New Font("宋体", 9F)
        NumericUpDown1011.Location = New Point(629, 278)
        NumericUpDown1011.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        NumericUpDown1011.Name = "NumericUpDown1011"
        NumericUpDown1011.Size = New Size(40, 21)
        NumericUpDown1011.TabIndex = 54
        ' 
        ' NumericUpDown15_Total_d
        ' 
        NumericUpDown15_Total_d.Font = New Font("宋体", 9F)
        NumericUpDown15_Total_d.Location = New Point(629, 414)
        NumericUpDown15_Total_d.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        NumericUpDown15_Total_d.Name = "NumericUpDown15_Total_d"
        NumericUpDown15_Total_d.Size = New Size(40, 21)
        NumericUpDown15_Total_d.TabIndex = 53
        ' 
        ' NumericUpDown14_subtotal_d
        ' 
        NumericUpDown14_subtotal_d.Font = New Font("宋体", 9F)
        NumericUpDown14_subtotal_d.Location = New Point(629, 380)
        NumericUpDown14_subtotal_d.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        NumericUpDown14_subtotal_d.Name = "NumericUpDown14_subtotal_d"
        NumericUpDown14_subtotal_d.Size = New Size(40, 21)
        NumericUpDown14_subtotal_d.TabIndex = 52
        ' 
        ' NumericUpDown0809
        ' 
        NumericUpDown0809.Font = New Font("宋体", 9F)
        NumericUpDown0809.Location = New Point(629, 244)
        NumericUpDown0809.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        NumericUpDown0809.Name = "NumericUpDown0809"
        NumericUpDown0809.Size = New Size(40, 21)
        NumericUpDown0809.TabIndex = 51
        ' 
        ' NumericUpDown13_prc_d
        ' 
        NumericUpDown13_prc_d.Font = New Font("宋体", 9F)
        NumericUpDown13_prc_d.Location = New Point(629, 346)
        NumericUpDown13_prc_d.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        NumericUpDown13_prc_d.Name = "NumericUpDown13_prc_d"
        NumericUpDown13_prc_d.Size = New Size(40, 21)
        NumericUpDown13_prc_d.TabIndex = 50
        ' 
        ' NumericUpDown12_can_d
        ' 
        NumericUpDown12_can_d.Font = New Font("宋体", 9F)
        NumericUpDown12_can_d.Location = New Point(629, 312)
        NumericUpDown12_can_d.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        NumericUpDown12_can_d.Name = "NumericUpDown12_can_d"
        NumericUpDown12_can_d.Size = New Size(40, 21)
        NumericUpDown12_can_d.TabIndex = 49
        ' 
        ' TextBoxAlbformat
        ' 
        TextBoxAlbformat.DataBindings.Add(New Binding("Text", My.MySettings.Default, "Facformat", True, DataSourceUpdateMode.OnPropertyChanged))
        TextBoxAlbformat.Location = New Point(95, 13)
        TextBoxAlbformat.Name = "TextBoxAlbformat"
        TextBoxAlbformat.Size = New Size(272, 21)
        TextBoxAlbformat.TabIndex = 46
        TextBoxAlbformat.Text = My.MySettings.Default.Facformat
        ' 
        ' TimerAutoNoOnTop
        ' 
        TimerAutoNoOnTop.Enabled = True
        TimerAutoNoOnTop.Interval = 2000
        ' 
        ' CheckBox18_pre_ivainc
        ' 
        CheckBox18_pre_ivainc.AutoSize = True
        CheckBox18_pre_ivainc.Location = New Point(654, 506)
        CheckBox18_pre_ivainc.Name = "CheckBox18_pre_ivainc"
        CheckBox18_pre_ivainc.Size = New Size(114, 16)
        CheckBox18_pre_ivainc.TabIndex = 68
        CheckBox18_pre_ivainc.Text = "18.单价为含税价"
        CheckBox18_pre_ivainc.UseVisualStyleBackColor = True
        ' 
        ' CheckBox19_logo
        ' 
        CheckBox19_logo.AutoSize = True
        CheckBox19_logo.Location = New Point(654, 535)
        CheckBox19_logo.Name = "CheckBox19_logo"
        CheckBox19_logo.Size = New Size(90, 16)
        CheckBox19_logo.TabIndex = 69
        CheckBox19_logo.Text = "19.显示Logo"
        CheckBox19_logo.UseVisualStyleBackColor = True
        ' 
        ' Label_15_total_Dec
        ' 
        Label_15_total_Dec.AutoSize = True
        Label_15_total_Dec.Location = New Point(674, 416)
        Label_15_total_Dec.Name = "Label_15_total_Dec"
        Label_15_total_Dec.Size = New Size(95, 12)
        Label_15_total_Dec.TabIndex = 75
        Label_15_total_Dec.Text = "15.合计小数位数"
        ' 
        ' Label_14_subtotal_Dec
        ' 
        Label_14_subtotal_Dec.AutoSize = True
        Label_14_subtotal_Dec.Location = New Point(674, 382)
        Label_14_subtotal_Dec.Name = "Label_14_subtotal_Dec"
        Label_14_subtotal_Dec.Size = New Size(95, 12)
        Label_14_subtotal_Dec.TabIndex = 74
        Label_14_subtotal_Dec.Text = "14.小计小数位数"
        ' 
        ' Label_13_Price_Dec
        ' 
        Label_13_Price_Dec.AutoSize = True
        Label_13_Price_Dec.Location = New Point(674, 348)
        Label_13_Price_Dec.Name = "Label_13_Price_Dec"
        Label_13_Price_Dec.Size = New Size(95, 12)
        Label_13_Price_Dec.TabIndex = 73
        Label_13_Price_Dec.Text = "13.价格小数位数"
        ' 
        ' Label_12_Quantly_Dec
        ' 
        Label_12_Quantly_Dec.AutoSize = True
        Label_12_Quantly_Dec.Location = New Point(674, 314)
        Label_12_Quantly_Dec.Name = "Label_12_Quantly_Dec"
        Label_12_Quantly_Dec.Size = New Size(95, 12)
        Label_12_Quantly_Dec.TabIndex = 72
        Label_12_Quantly_Dec.Text = "12.数量小数位数"
        ' 
        ' Label_1011_font
        ' 
        Label_1011_font.AutoSize = True
        Label_1011_font.Location = New Point(674, 280)
        Label_1011_font.Name = "Label_1011_font"
        Label_1011_font.Size = New Size(89, 12)
        Label_1011_font.TabIndex = 71
        Label_1011_font.Text = "10/11.内容字号"
        ' 
        ' Label_89Line
        ' 
        Label_89Line.AutoSize = True
        Label_89Line.Location = New Point(674, 246)
        Label_89Line.Name = "Label_89Line"
        Label_89Line.Size = New Size(131, 12)
        Label_89Line.TabIndex = 70
        Label_89Line.Text = "8/9.每an行一个分割线."
        ' 
        ' CheckBox21_butos
        ' 
        CheckBox21_butos.AutoSize = True
        CheckBox21_butos.Location = New Point(654, 590)
        CheckBox21_butos.Name = "CheckBox21_butos"
        CheckBox21_butos.Size = New Size(120, 16)
        CheckBox21_butos.TabIndex = 76
        CheckBox21_butos.Text = "21.使用单位Butos"
        CheckBox21_butos.UseVisualStyleBackColor = True
        ' 
        ' CheckBox20_reserva
        ' 
        CheckBox20_reserva.AutoSize = True
        CheckBox20_reserva.Enabled = False
        CheckBox20_reserva.Location = New Point(654, 561)
        CheckBox20_reserva.Name = "CheckBox20_reserva"
        CheckBox20_reserva.Size = New Size(72, 16)
        CheckBox20_reserva.TabIndex = 77
        CheckBox20_reserva.Text = "20. 预留"
        CheckBox20_reserva.UseVisualStyleBackColor = True
        ' 
        ' ComboBox_CheckBox22_Pname
        ' 
        ComboBox_CheckBox22_Pname.DropDownWidth = 300
        ComboBox_CheckBox22_Pname.FormattingEnabled = True
        ComboBox_CheckBox22_Pname.Items.AddRange(New Object() {"中西文", "仅西文[显示*星号前段]", "仅中文[显示*星号后段]", "全过滤中文字符"})
        ComboBox_CheckBox22_Pname.Location = New Point(842, 61)
        ComboBox_CheckBox22_Pname.Name = "ComboBox_CheckBox22_Pname"
        ComboBox_CheckBox22_Pname.Size = New Size(152, 20)
        ComboBox_CheckBox22_Pname.TabIndex = 80
        ComboBox_CheckBox22_Pname.Text = "不过滤"
        ' 
        ' CheckBox22_Pname
        ' 
        CheckBox22_Pname.AutoSize = True
        CheckBox22_Pname.Location = New Point(824, 39)
        CheckBox22_Pname.Name = "CheckBox22_Pname"
        CheckBox22_Pname.Size = New Size(78, 16)
        CheckBox22_Pname.TabIndex = 79
        CheckBox22_Pname.Text = "22.商品名"
        CheckBox22_Pname.UseVisualStyleBackColor = True
        ' 
        ' CheckBoxIBEE
        ' 
        CheckBoxIBEE.AutoSize = True
        CheckBoxIBEE.Location = New Point(824, 99)
        CheckBoxIBEE.Name = "CheckBoxIBEE"
        CheckBoxIBEE.Size = New Size(144, 16)
        CheckBoxIBEE.TabIndex = 81
        CheckBoxIBEE.Text = "23.打印价格8（IBEE）"
        CheckBoxIBEE.UseVisualStyleBackColor = True
        ' 
        ' LinkLabel1
        ' 
        LinkLabel1.AutoSize = True
        LinkLabel1.Location = New Point(953, 621)
        LinkLabel1.Name = "LinkLabel1"
        LinkLabel1.Size = New Size(41, 12)
        LinkLabel1.TabIndex = 82
        LinkLabel1.TabStop = True
        LinkLabel1.Text = "开发版"
        ' 
        ' CheckBox25_计算空箱
        ' 
        CheckBox25_计算空箱.AutoSize = True
        CheckBox25_计算空箱.Location = New Point(824, 157)
        CheckBox25_计算空箱.Name = "CheckBox25_计算空箱"
        CheckBox25_计算空箱.Size = New Size(90, 16)
        CheckBox25_计算空箱.TabIndex = 83
        CheckBox25_计算空箱.Tag = "25"
        CheckBox25_计算空箱.Text = "25.计算空箱"
        CheckBox25_计算空箱.UseVisualStyleBackColor = True
        ' 
        ' CheckBox24_计算浓酒
        ' 
        CheckBox24_计算浓酒.AutoSize = True
        CheckBox24_计算浓酒.Location = New Point(824, 128)
        CheckBox24_计算浓酒.Name = "CheckBox24_计算浓酒"
        CheckBox24_计算浓酒.Size = New Size(90, 16)
        CheckBox24_计算浓酒.TabIndex = 84
        CheckBox24_计算浓酒.Tag = "24"
        CheckBox24_计算浓酒.Text = "24.计算浓酒"
        CheckBox24_计算浓酒.UseVisualStyleBackColor = True
        ' 
        ' LinkLabel2
        ' 
        LinkLabel2.AutoSize = True
        LinkLabel2.Font = New Font("宋体", 7F)
        LinkLabel2.ImeMode = ImeMode.NoControl
        LinkLabel2.Location = New Point(558, 19)
        LinkLabel2.Name = "LinkLabel2"
        LinkLabel2.Size = New Size(45, 10)
        LinkLabel2.TabIndex = 173
        LinkLabel2.TabStop = True
        LinkLabel2.Text = "报表文件"
        ' 
        ' FormConfigA4Factura
        ' 
        AutoScaleDimensions = New SizeF(6F, 12F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(1006, 642)
        Controls.Add(LinkLabel2)
        Controls.Add(CheckBox25_计算空箱)
        Controls.Add(CheckBox24_计算浓酒)
        Controls.Add(LinkLabel1)
        Controls.Add(CheckBoxIBEE)
        Controls.Add(ComboBox_CheckBox22_Pname)
        Controls.Add(CheckBox22_Pname)
        Controls.Add(CheckBox20_reserva)
        Controls.Add(CheckBox21_butos)
        Controls.Add(Label_15_total_Dec)
        Controls.Add(Label_14_subtotal_Dec)
        Controls.Add(Label_13_Price_Dec)
        Controls.Add(Label_12_Quantly_Dec)
        Controls.Add(Label_1011_font)
        Controls.Add(Label_89Line)
        Controls.Add(CheckBox19_logo)
        Controls.Add(CheckBox18_pre_ivainc)
        Controls.Add(LabelFormat)
        Controls.Add(ButtonApply)
        Controls.Add(CheckBox16_LineNo)
        Controls.Add(CheckBox17_remark)
        Controls.Add(ButtonDefecto)
        Controls.Add(Panel4)
        Controls.Add(ButtonSugencia)
        Controls.Add(CheckBox7_3units)
        Controls.Add(CheckBox6_2codes)
        Controls.Add(CheckBox5_tab_d_s)
        Controls.Add(CheckBox4_tab_s)
        Controls.Add(CheckBox3_cus_s)
        Controls.Add(CheckBox2_head_s)
        Controls.Add(CheckBox1_head)
        Controls.Add(NumericUpDown1011)
        Controls.Add(NumericUpDown15_Total_d)
        Controls.Add(NumericUpDown14_subtotal_d)
        Controls.Add(NumericUpDown0809)
        Controls.Add(NumericUpDown13_prc_d)
        Controls.Add(NumericUpDown12_can_d)
        Controls.Add(TextBoxAlbformat)
        Name = "FormConfigA4Factura"
        StartPosition = FormStartPosition.CenterScreen
        Text = "自定义发票报表格式"
        TopMost = True
        Panel3.ResumeLayout(False)
        Panel3.PerformLayout()
        Panel2.ResumeLayout(False)
        Panel2.PerformLayout()
        Panel1.ResumeLayout(False)
        Panel1.PerformLayout()
        Panel4.ResumeLayout(False)
        Panel4.PerformLayout()
        CType(PictureBox1, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown1011, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown15_Total_d, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown14_subtotal_d, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown0809, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown13_prc_d, ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown12_can_d, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents Panel3 As Panel
    Friend WithEvents Label6 As Label
    Friend WithEvents LabelLineNo As Label
    Friend WithEvents Label_CANTI As Label
    Friend WithEvents Label_PRE As Label
    Friend WithEvents Label_NAME As Label
    Friend WithEvents Label_SUBTOTAL As Label
    Friend WithEvents Label_REF As Label
    Friend WithEvents Labe_COD As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents LabelFormat As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label10 As Label
    Private WithEvents ShapeContainer1 As PowerPacks.ShapeContainer
    Private WithEvents LineShape1 As PowerPacks.LineShape
    Friend WithEvents Label8 As Label
    Friend WithEvents ButtonApply As Button
    Friend WithEvents Label9 As Label
    Friend WithEvents LabelTotal As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents CheckBox16_LineNo As CheckBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label16 As Label
    Friend WithEvents CheckBox17_remark As CheckBox
    Friend WithEvents LabelRemark As Label
    Friend WithEvents ButtonDefecto As Button
    Friend WithEvents Label18 As Label
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Label19 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents ButtonSugencia As Button
    Friend WithEvents CheckBox7_3units As CheckBox
    Friend WithEvents CheckBox6_2codes As CheckBox
    Friend WithEvents CheckBox5_tab_d_s As CheckBox
    Friend WithEvents CheckBox4_tab_s As CheckBox
    Friend WithEvents CheckBox3_cus_s As CheckBox
    Friend WithEvents CheckBox2_head_s As CheckBox
    Friend WithEvents CheckBox1_head As CheckBox
    Friend WithEvents NumericUpDown1011 As NumericUpDown
    Friend WithEvents NumericUpDown15_Total_d As NumericUpDown
    Friend WithEvents NumericUpDown14_subtotal_d As NumericUpDown
    Friend WithEvents NumericUpDown0809 As NumericUpDown
    Friend WithEvents NumericUpDown13_prc_d As NumericUpDown
    Friend WithEvents NumericUpDown12_can_d As NumericUpDown
    Friend WithEvents TextBoxAlbformat As TextBox
    Friend WithEvents TimerAutoNoOnTop As Timer
    Friend WithEvents LabelIva2 As Label
    Friend WithEvents LabelIva As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents CheckBox18_pre_ivainc As CheckBox
    Friend WithEvents CheckBox19_logo As CheckBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label_15_total_Dec As Label
    Friend WithEvents Label_14_subtotal_Dec As Label
    Friend WithEvents Label_13_Price_Dec As Label
    Friend WithEvents Label_12_Quantly_Dec As Label
    Friend WithEvents Label_1011_font As Label
    Friend WithEvents Label_89Line As Label
    Friend WithEvents CheckBox21_butos As CheckBox
    Friend WithEvents CheckBox20_reserva As CheckBox
    Friend WithEvents ComboBox_CheckBox22_Pname As ComboBox
    Friend WithEvents CheckBox22_Pname As CheckBox
    Friend WithEvents CheckBoxIBEE As CheckBox
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents CheckBox25_计算空箱 As CheckBox
    Friend WithEvents CheckBox24_计算浓酒 As CheckBox
    Friend WithEvents LinkLabel2 As LinkLabel
End Class
End Namespace
