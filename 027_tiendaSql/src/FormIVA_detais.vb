' Shows an order's tax breakdown on a form: for one order id it loads the order header and its
' per-rate tax groups, then turns up to four grid rows into fixed-width text lines of rate, base
' and tax. iva_calc does all the work. The button handler calls it with no id, so it reads the id
' from the toolbar text box, while a caller that passes a nonzero id skips that box. The result
' lands in the fields baseIva1 and TaxTotal1 and on Label2. When the order has a nonzero extra
' tax, each tax line gains a surcharge column worked out from matching rate settings. Errors in
' loading or parsing end in a message box, while errors inside the grid reading are swallowed and
' leave zeros.
Imports Newtonsoft.Json
Imports tienda_Sql.ModuleMain
Imports NLog
Imports System.IO
Imports System.Drawing.Printing
Imports System.Net.Sockets

Namespace tienda_Sql
''' <summary>
''' Form that loads one order and builds its tax text. iva_calc is its only working method, and the
''' form's fields carry the text it produces.
''' </summary>
Public Class FormIVA_detais
    Dim parameters(10) As String  'para reporte
    Dim m_streams As IList(Of Stream)  'para reporte
    Dim m_currentPageIndex As Integer   'para reporte
    Public OrderID As Integer = 0
    Dim delfilename As String
    ''' <summary>
    ''' Multi-line text with one "rate : base" line per tax group. iva_calc rewrites it on every
    ''' pass through its print block, and it keeps this placeholder until then.
    ''' </summary>
    Dim baseIva1 As String = "BASE IVA"
    ''' <summary>
    ''' Public so other code can read the finished tax lines. It holds the same text iva_calc puts
    ''' on Label2, including the surcharge column and the leading space when an extra tax applies.
    ''' </summary>
    Public TaxTotal1 As String = "IVA"
    Dim apo As Boolean = False
    Dim IMP4 As Double = 0.00
    Dim IMP7 As Double = 0.00
    Dim IMP16 As Double = 0.00
    ''' <summary>
    ''' Gates the whole tax-line build in iva_calc. The multi-rate check there can switch it to True
    ''' but never back to False.
    ''' </summary>
    Dim PrnFacturaIvaDetails As Boolean = True 'como Lleva el IVA activado en almacen siempre se imprime

    Dim ReportPath As String = ""
    Dim OrderID_1 As Integer = 0
    Public type As Integer = 0
    ''' <summary>
    ''' Designer setup must run first, because each adjustment after it acts on controls that
    ''' InitializeComponent creates.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
        ' Mono lays the id box out as wide as its text, 1 px while empty (an id typed was not seen, and Home or End in it
        ' hung the program): its text box keeps the designer's width.
        OrderIDToolStripTextBox.TextBox.MinimumSize = New Size(100, 0)
        ' An order saved without TaxInclude shows the box undecided, and a saved True / False checked or not, as
        ' Windows' binding does (Mono's throws, and the order's other bound boxes, 税 / Base / 附加税, kept 0).
        BindCheckState(TaxIncludeCheckBox)

    End Sub

    ''' <summary>
    ''' The ByRef parameter hides the field of the same name. When a caller passes a variable
    ''' holding 0, that variable gets back the id parsed from the text box. For example, with the
    ''' box reading 25 the caller's variable ends as 25.
    ''' </summary>
    Public Sub iva_calc(Optional ByRef OrderID_1 As Integer = 0)
        Try
            ' CInt throws on text that is not a whole number. The outer Catch then reports it in a
            ' message box, and nothing is loaded.
            If OrderID_1 = 0 Then OrderID_1 = CInt(OrderIDToolStripTextBox.Text)

            ' Both fills must come first: everything below reads the order through
            ' OrderDetails_TaxDataGridView and through the text boxes and check box bound to the
            ' order.
            Me.OrdersTableAdapter.FillByOrderID(Me.JalvitiaDataSet.Orders, OrderID_1)
            ' Each row read below is one tax group of the order, with its Tax rate as a fraction
            ' and its TaxTotal, PriceBaseTotal and Subtotal amounts.
            Me.OrderDetails_TaxTableAdapter.Fill(Me.JalvitiaDataSet.OrderDetails_Tax, OrderID_1)
            Try
                ' Switches the detailed lines on for this form when the flag is off, the grid has
                ' more than one row and the FacturaIvaDetails setting is off. It does so only if
                ' the order's tax text is numeric and nonzero. Any exception in this check is
                ' swallowed, so the flag simply stays as it was.
                If PrnFacturaIvaDetails = False And ((Me.OrderDetails_TaxDataGridView.RowCount > 1) And (My.Settings.FacturaIvaDetails = False)) Then 'si tiene iva vvvvvvvvvvvvvv
                    If IsNumeric(Me.TextBoxTax.Text) Then
                        If Convert.ToDouble(Me.TextBoxTax.Text) <> 0 Then
                            Dim lang_t As String = "由于本单税率组大于1，临时启用详细报表."
                            Dim lang_t1 As String = "系统检测"
                            ' The notice is in Chinese unless the Language setting is exactly
                            ' es-ES, in which case both text and title are in Spanish.
                            If My.Settings.Language = "es-ES" Then
                                lang_t = "Este factura es multi-iva,Temporal permitir informe de [iva detalles]."
                                lang_t1 = "El sistema detecta"
                            End If
                            MsgBox(lang_t, MsgBoxStyle.Information, lang_t1)
                            ' Set after the user sees the notice, so the block below runs for this
                            ' order and for every later call on this form.
                            PrnFacturaIvaDetails = True
                        End If
                    End If
                End If
            Catch ex As Exception

            End Try

            ' Everything from here to the matching End If builds the tax text. When the flag is
            ' False, Label2, baseIva1 and TaxTotal1 keep whatever they held before.
            If PrnFacturaIvaDetails = True Then 'vvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv
                ' IMP1 to IMP4 receive the tax amounts of grid rows 0 to 3 in order. This local
                ' IMP4 hides the class field of the same name.
                Dim IMP1 As Double = 0.00
                Dim IMP2 As Double = 0.00
                Dim IMP3 As Double = 0.00
                Dim IMP4 As Double = 0.00
                ' The base names do not follow row order: IMP16Base is row 0, IMP4Base row 1,
                ' IMP7Base row 2 and IMP0Base row 3, whatever the actual rates are.
                Dim IMP16Base As Double = 0.00
                Dim IMP4Base As Double = 0.00
                Dim IMP7Base As Double = 0.00
                Dim IMP0Base As Double = 0.00


                ' Defaults only. All eight strings here and below are overwritten at the end of
                ' the block, and only Base1 to Base4 feed the surcharge sums.
                Dim iva1 As String = "0.00"
                Dim iva2 As String = "0.00"
                Dim iva3 = " 0.00"
                Dim iva4 = " 0.00"

                Dim Base1 As String = "0.00"
                Dim Base2 As String = "0.00"
                Dim Base3 = " 0.00"
                Dim Base4 = " 0.00"
                'saca el iva en base al descuento global en caso de existir ----------------------------------------------------------------------
                Dim p1 As String = ""
                Dim p2 As String = ""
                Dim p3 As String = ""
                Dim p4 As String = ""
                ' With an empty grid, Rows(0) throws here and the Catch swallows it. All amounts
                ' stay 0 and p1 stays empty, so the first base line becomes just "       0":
                ' Convert.ToString(0.0) is "0", padded to eight characters.
                Try

                    ' Picks how base and tax come out of each row. When Facformat is not the
                    ' twenty-zero string, the stored TaxTotal and PriceBaseTotal are used as they
                    ' are. Otherwise the TaxIncludeCheckBox state chooses between the two formulas
                    ' below.
                    If My.Settings.Facformat <> "00000000000000000000" Then


                        ' Tax is a fraction, so 0.04 × 100 gives "4%". PadLeft(3) pads it to " 4%"
                        ' so that one-digit and two-digit rates line up. A label that already has
                        ' three characters, such as "21%", is left as it is.
                        p1 = (Me.OrderDetails_TaxDataGridView.Rows(0).Cells("Tax").Value * 100).ToString + "%"
                        p1 = p1.PadLeft(3, " ") + " :  "
                        ' Each amount goes through FormatNumber_SaleDiamelBits as text and back to
                        ' Double, so the numbers used later are that function's output, not the
                        ' raw cell.
                        IMP1 = Convert.ToDouble(FormatNumber_SaleDiamelBits(Me.OrderDetails_TaxDataGridView.Rows(0).Cells("TaxTotal").Value.ToString))
                        IMP16Base = Convert.ToDouble(FormatNumber_SaleDiamelBits(Convert.ToString(Me.OrderDetails_TaxDataGridView.Rows(0).Cells("PriceBaseTotal").Value)))
                        ' Each deeper group is read only when the grid has that many rows. At most
                        ' four groups are read, and rows past index 3 never reach the text.
                        If Me.OrderDetails_TaxDataGridView.Rows.Count > 1 Then
                            p2 = (Me.OrderDetails_TaxDataGridView.Rows(1).Cells("Tax").Value * 100).ToString + "%"
                            p2 = p2.PadLeft(3, " ") + " :  "
                            IMP2 = Convert.ToDouble(FormatNumber_SaleDiamelBits((Me.OrderDetails_TaxDataGridView.Rows(1).Cells("TaxTotal").Value.ToString)))
                            IMP4Base = Convert.ToDouble(FormatNumber_SaleDiamelBits((Me.OrderDetails_TaxDataGridView.Rows(1).Cells("PriceBaseTotal").Value.ToString)))
                            If Me.OrderDetails_TaxDataGridView.Rows.Count > 2 Then
                                p3 = (Me.OrderDetails_TaxDataGridView.Rows(2).Cells("Tax").Value * 100).ToString + "%"
                                p3 = p3.PadLeft(3, " ") + " :  "
                                IMP3 = Convert.ToDouble(FormatNumber_SaleDiamelBits((Me.OrderDetails_TaxDataGridView.Rows(2).Cells("TaxTotal").Value.ToString)))
                                IMP7Base = Convert.ToDouble(FormatNumber_SaleDiamelBits((Me.OrderDetails_TaxDataGridView.Rows(2).Cells("PriceBaseTotal").Value.ToString)))
                                If Me.OrderDetails_TaxDataGridView.Rows.Count > 3 Then
                                    p4 = (Me.OrderDetails_TaxDataGridView.Rows(3).Cells("Tax").Value * 100).ToString + "%"
                                    p4 = p4.PadLeft(3, " ") + " :  "
                                    IMP4 = Convert.ToDouble(FormatNumber_SaleDiamelBits((Me.OrderDetails_TaxDataGridView.Rows(3).Cells("TaxTotal").Value.ToString)))
                                    ' In this branch the fourth group uses PriceBaseTotal as it
                                    ' stands, like the first three.
                                    IMP0Base = Convert.ToDouble(FormatNumber_SaleDiamelBits(Convert.ToString(Me.OrderDetails_TaxDataGridView.Rows(3).Cells("PriceBaseTotal").Value)))
                                End If
                            End If
                        End If
                    ElseIf Me.TaxIncludeCheckBox.Checked Then
                        ' Tax-inclusive order: Subtotal already holds the tax, so the base is
                        ' Subtotal minus TaxTotal. For example, Subtotal 121 and TaxTotal 21 give
                        ' a base of 100.
                        p1 = (Me.OrderDetails_TaxDataGridView.Rows(0).Cells("Tax").Value * 100).ToString + "%"
                        p1 = p1.PadLeft(3, " ") + " :  "
                        IMP1 = Convert.ToDouble(FormatNumber_SaleDiamelBits((Me.OrderDetails_TaxDataGridView.Rows(0).Cells("TaxTotal").Value.ToString)))
                        ' The cells are Objects, so the subtraction is resolved at run time before
                        ' the result is turned into text.
                        IMP16Base = Convert.ToDouble(FormatNumber_SaleDiamelBits(Convert.ToString(Me.OrderDetails_TaxDataGridView.Rows(0).Cells("Subtotal").Value - Me.OrderDetails_TaxDataGridView.Rows(0).Cells("TaxTotal").Value)))
                        If Me.OrderDetails_TaxDataGridView.Rows.Count > 1 Then
                            p2 = (Me.OrderDetails_TaxDataGridView.Rows(1).Cells("Tax").Value * 100).ToString + "%"
                            p2 = p2.PadLeft(3, " ") + " :  "
                            IMP2 = Convert.ToDouble(FormatNumber_SaleDiamelBits((Me.OrderDetails_TaxDataGridView.Rows(1).Cells("TaxTotal").Value.ToString)))
                            IMP4Base = Convert.ToDouble(FormatNumber_SaleDiamelBits(Convert.ToString(Me.OrderDetails_TaxDataGridView.Rows(1).Cells("Subtotal").Value - Me.OrderDetails_TaxDataGridView.Rows(1).Cells("TaxTotal").Value)))
                            If Me.OrderDetails_TaxDataGridView.Rows.Count > 2 Then
                                p3 = (Me.OrderDetails_TaxDataGridView.Rows(2).Cells("Tax").Value * 100).ToString + "%"
                                p3 = p3.PadLeft(3, " ") + " :  "
                                IMP3 = Convert.ToDouble(FormatNumber_SaleDiamelBits((Me.OrderDetails_TaxDataGridView.Rows(2).Cells("TaxTotal").Value.ToString)))
                                IMP7Base = Convert.ToDouble(FormatNumber_SaleDiamelBits(Convert.ToString(Me.OrderDetails_TaxDataGridView.Rows(2).Cells("Subtotal").Value - Me.OrderDetails_TaxDataGridView.Rows(2).Cells("TaxTotal").Value)))
                                If Me.OrderDetails_TaxDataGridView.Rows.Count > 3 Then
                                    p4 = (Me.OrderDetails_TaxDataGridView.Rows(3).Cells("Tax").Value * 100).ToString + "%"
                                    p4 = p4.PadLeft(3, " ") + " :  "
                                    IMP4 = Convert.ToDouble(FormatNumber_SaleDiamelBits((Me.OrderDetails_TaxDataGridView.Rows(3).Cells("TaxTotal").Value.ToString)))
                                    IMP0Base = Convert.ToDouble(FormatNumber_SaleDiamelBits(Convert.ToString(Me.OrderDetails_TaxDataGridView.Rows(3).Cells("Subtotal").Value - Me.OrderDetails_TaxDataGridView.Rows(3).Cells("TaxTotal").Value)))

                                End If
                            End If
                        End If
                    Else
                        ' Tax-exclusive order: the tax is recomputed as Subtotal × Tax and
                        ' Subtotal is the base. For example, Subtotal 100 at Tax 0.21 gives IMP1
                        ' 21, labelled "21% :  ", with a base of 100.
                        p1 = (Me.OrderDetails_TaxDataGridView.Rows(0).Cells("Tax").Value * 100).ToString + "%"
                        p1 = p1.PadLeft(3, " ") + " :  "
                        IMP1 = Convert.ToDouble(FormatNumber_SaleDiamelBits(Convert.ToString(Me.OrderDetails_TaxDataGridView.Rows(0).Cells("Subtotal").Value * Me.OrderDetails_TaxDataGridView.Rows(0).Cells("Tax").Value)))
                        IMP16Base = Convert.ToDouble(FormatNumber_SaleDiamelBits(Me.OrderDetails_TaxDataGridView.Rows(0).Cells("Subtotal").Value.ToString))
                        If Me.OrderDetails_TaxDataGridView.Rows.Count > 1 Then
                            p2 = (Me.OrderDetails_TaxDataGridView.Rows(1).Cells("Tax").Value * 100).ToString + "%"
                            p2 = p2.PadLeft(3, " ") + " :  "
                            IMP2 = Convert.ToDouble(FormatNumber_SaleDiamelBits(Convert.ToString(Me.OrderDetails_TaxDataGridView.Rows(1).Cells("Subtotal").Value * Me.OrderDetails_TaxDataGridView.Rows(1).Cells("Tax").Value)))
                            IMP4Base = Convert.ToDouble(FormatNumber_SaleDiamelBits(Me.OrderDetails_TaxDataGridView.Rows(1).Cells("Subtotal").Value.ToString))
                            If Me.OrderDetails_TaxDataGridView.Rows.Count > 2 Then
                                p3 = (Me.OrderDetails_TaxDataGridView.Rows(2).Cells("Tax").Value * 100).ToString + "%"
                                p3 = p3.PadLeft(3, " ") + " :  "
                                IMP3 = Convert.ToDouble(FormatNumber_SaleDiamelBits(Convert.ToString(Me.OrderDetails_TaxDataGridView.Rows(2).Cells("Subtotal").Value * Me.OrderDetails_TaxDataGridView.Rows(2).Cells("Tax").Value)))
                                IMP7Base = Convert.ToDouble(FormatNumber_SaleDiamelBits(Me.OrderDetails_TaxDataGridView.Rows(2).Cells("Subtotal").Value.ToString))
                                If Me.OrderDetails_TaxDataGridView.Rows.Count > 3 Then
                                    p4 = (Me.OrderDetails_TaxDataGridView.Rows(3).Cells("Tax").Value * 100).ToString + "%"
                                    p4 = p4.PadLeft(3, " ") + " :  "
                                    IMP4 = Convert.ToDouble(FormatNumber_SaleDiamelBits(Convert.ToString(Me.OrderDetails_TaxDataGridView.Rows(3).Cells("Subtotal").Value * Me.OrderDetails_TaxDataGridView.Rows(3).Cells("Tax").Value)))
                                    IMP0Base = Convert.ToDouble(FormatNumber_SaleDiamelBits(Me.OrderDetails_TaxDataGridView.Rows(3).Cells("Subtotal").Value.ToString))

                                End If
                            End If
                        End If

                    End If
                Catch ex As Exception

                End Try

                'fin calculo global descuejnto-------------------------------------------------------------------------------------------------
                baseIva1 = p1 + Convert.ToString(IMP16Base).PadLeft(8, " ") + vbNewLine
                ' Convert.ToString uses the current culture's number format, and PadLeft(8)
                ' right-aligns amounts of up to eight characters; longer ones are not cut.
                If Not IMP2 = 0.00 Then baseIva1 = baseIva1 + p2 + Convert.ToString(IMP4Base).PadLeft(8, " ") + vbNewLine
                If Not IMP3 = 0.00 Then baseIva1 = baseIva1 + p3 + Convert.ToString(IMP7Base).PadLeft(8, " ") + vbNewLine
                If Not IMP4 = 0.00 Then baseIva1 = baseIva1 + p4 + Convert.ToString(IMP0Base).PadLeft(8, " ") + vbNewLine
                ' Built with the same rule as baseIva1, but with the tax amounts. This plain
                ' version is what Label2 shows when no extra tax applies.
                TaxTotal1 = p1 + Convert.ToString(IMP1).PadLeft(8, " ") + vbNewLine
                If Not IMP2 = 0.00 Then TaxTotal1 = TaxTotal1 + p2 + Convert.ToString(IMP2).PadLeft(8, " ") + vbNewLine
                If Not IMP3 = 0.00 Then TaxTotal1 = TaxTotal1 + p3 + Convert.ToString(IMP3).PadLeft(8, " ") + vbNewLine
                If Not IMP4 = 0.00 Then TaxTotal1 = TaxTotal1 + p4 + Convert.ToString(IMP4).PadLeft(8, " ") + vbNewLine
                Me.Label2.Text = TaxTotal1
                iva1 = FormatNumber_SaleDiamelBits(IMP1.ToString).ToString
                iva2 = FormatNumber_SaleDiamelBits(IMP2.ToString).ToString
                iva3 = FormatNumber_SaleDiamelBits(IMP3.ToString).ToString
                iva4 = FormatNumber_SaleDiamelBits(IMP4.ToString).ToString
                Base1 = FormatNumber_SaleDiamelBits(IMP16Base.ToString).ToString
                Base2 = FormatNumber_SaleDiamelBits(IMP4Base.ToString).ToString
                Base3 = FormatNumber_SaleDiamelBits(IMP7Base.ToString).ToString
                Base4 = FormatNumber_SaleDiamelBits(IMP0Base.ToString).ToString

                If Convert.ToDouble(Me.TextBoxAttachTax.Text) <> 0 Then
                    ' The Case values are built from the IVA_SYS1 to IVA_SYS4 settings exactly as
                    ' p1 was built, so a match needs the same rate text. The first matching Case
                    ' wins if two settings give the same label.
                    Select Case p1
                        Case (My.Settings.IVA_SYS1 & "%").PadLeft(3, " ") + " :  " 'p1 = "16% :  "
                            ' The settings hold whole percentages, unlike the fractional Tax cell,
                            ' hence the division by 100. For example, a base of 100 with
                            ' IVA_SYS1_1 set to 2 gives a surcharge of 2.
                            TaxTotal1 = p1 + Convert.ToString(IMP1).PadLeft(8, " ") + "          " & multi_leng_str.Att_txt & "  " & My.Settings.IVA_SYS1_1 & "% :      " + FormatNumber_SaleDiamelBits(Convert.ToString(Convert.ToDouble(Base1) * Convert.ToDouble(My.Settings.IVA_SYS1_1) / 100.00)).ToString + vbNewLine
                        Case (My.Settings.IVA_SYS2 & "%").PadLeft(3, " ") + " :  " 'p1 = "16% :  "
                            TaxTotal1 = p1 + Convert.ToString(IMP1).PadLeft(8, " ") + "          " & multi_leng_str.Att_txt & "  " & My.Settings.IVA_SYS2_1 & "% :      " + FormatNumber_SaleDiamelBits(Convert.ToString(Convert.ToDouble(Base1) * Convert.ToDouble(My.Settings.IVA_SYS2_1) / 100.00)).ToString + vbNewLine
                        Case (My.Settings.IVA_SYS3 & "%").PadLeft(3, " ") + " :  " 'p1 = "16% :  "
                            TaxTotal1 = p1 + Convert.ToString(IMP1).PadLeft(8, " ") + "          " & multi_leng_str.Att_txt & "  " & My.Settings.IVA_SYS3_1 & "% :      " + FormatNumber_SaleDiamelBits(Convert.ToString(Convert.ToDouble(Base1) * Convert.ToDouble(My.Settings.IVA_SYS3_1) / 100.00)).ToString + vbNewLine
                        Case (My.Settings.IVA_SYS4 & "%").PadLeft(3, " ") + " :  " 'p1 = "16% :  "
                            TaxTotal1 = p1 + Convert.ToString(IMP1).PadLeft(8, " ") + "          " & multi_leng_str.Att_txt & "  " & My.Settings.IVA_SYS4_1 & "% :      " + FormatNumber_SaleDiamelBits(Convert.ToString(Convert.ToDouble(Base1) * Convert.ToDouble(My.Settings.IVA_SYS4_1) / 100.00)).ToString + vbNewLine
                        ' A rate that matches none of the four settings gets its tax line with no
                        ' surcharge column.
                        Case Else
                            TaxTotal1 = p1 + Convert.ToString(IMP1).PadLeft(8, " ") + "      " + vbNewLine
                    End Select

                    ' Same nonzero-tax rule as the plain text, so the two versions list the same
                    ' groups.
                    If Not IMP2 = 0.00 Then
                        ' The second group is matched against the same four settings, and its
                        ' surcharge is worked out from Base2.
                        Select Case p2
                            Case (My.Settings.IVA_SYS1 & "%").PadLeft(3, " ") + " :  " 'p1 = "16% :  "
                                TaxTotal1 = TaxTotal1 + p2 + Convert.ToString(IMP2).PadLeft(8, " ") + "          " & multi_leng_str.Att_txt & "  " & My.Settings.IVA_SYS1_1 & "% :      " + FormatNumber_SaleDiamelBits(Convert.ToString(Convert.ToDouble(Base2) * Convert.ToDouble(My.Settings.IVA_SYS1_1) / 100.00)).ToString + vbNewLine
                            Case (My.Settings.IVA_SYS2 & "%").PadLeft(3, " ") + " :  " 'p1 = "16% :  "
                                TaxTotal1 = TaxTotal1 + p2 + Convert.ToString(IMP2).PadLeft(8, " ") + "          " & multi_leng_str.Att_txt & "  " & My.Settings.IVA_SYS2_1 & "% :      " + FormatNumber_SaleDiamelBits(Convert.ToString(Convert.ToDouble(Base2) * Convert.ToDouble(My.Settings.IVA_SYS2_1) / 100.00)).ToString + vbNewLine
                            Case (My.Settings.IVA_SYS3 & "%").PadLeft(3, " ") + " :  " 'p1 = "16% :  "
                                TaxTotal1 = TaxTotal1 + p2 + Convert.ToString(IMP2).PadLeft(8, " ") + "          " & multi_leng_str.Att_txt & "  " & My.Settings.IVA_SYS3_1 & "% :      " + FormatNumber_SaleDiamelBits(Convert.ToString(Convert.ToDouble(Base2) * Convert.ToDouble(My.Settings.IVA_SYS3_1) / 100.00)).ToString + vbNewLine
                            Case (My.Settings.IVA_SYS4 & "%").PadLeft(3, " ") + " :  " 'p1 = "16% :  "
                                TaxTotal1 = TaxTotal1 + p2 + Convert.ToString(IMP2).PadLeft(8, " ") + "          " & multi_leng_str.Att_txt & "  " & My.Settings.IVA_SYS4_1 & "% :      " + FormatNumber_SaleDiamelBits(Convert.ToString(Convert.ToDouble(Base2) * Convert.ToDouble(My.Settings.IVA_SYS4_1) / 100.00)).ToString + vbNewLine
                            Case Else
                                TaxTotal1 = TaxTotal1 + p2 + Convert.ToString(IMP2).PadLeft(8, " ") + "          " + vbNewLine

                        End Select

                    End If
                    ' The third group follows the same pattern, using p3, IMP3 and Base3.
                    If Not IMP3 = 0.00 Then
                        Select Case p3
                            Case (My.Settings.IVA_SYS1 & "%").PadLeft(3, " ") + " :  " 'p1 = "16% :  "
                                TaxTotal1 = TaxTotal1 + p3 + Convert.ToString(IMP3).PadLeft(8, " ") + "          " & multi_leng_str.Att_txt & "  " & My.Settings.IVA_SYS1_1 & "% :      " + FormatNumber_SaleDiamelBits(Convert.ToString(Convert.ToDouble(Base3) * Convert.ToDouble(My.Settings.IVA_SYS1_1) / 100.00)).ToString + vbNewLine
                            Case (My.Settings.IVA_SYS2 & "%").PadLeft(3, " ") + " :  " 'p1 = "16% :  "
                                TaxTotal1 = TaxTotal1 + p3 + Convert.ToString(IMP3).PadLeft(8, " ") + "          " & multi_leng_str.Att_txt & "  " & My.Settings.IVA_SYS2_1 & "% :      " + FormatNumber_SaleDiamelBits(Convert.ToString(Convert.ToDouble(Base3) * Convert.ToDouble(My.Settings.IVA_SYS2_1) / 100.00)).ToString + vbNewLine
                            Case (My.Settings.IVA_SYS3 & "%").PadLeft(3, " ") + " :  " 'p1 = "16% :  "
                                TaxTotal1 = TaxTotal1 + p3 + Convert.ToString(IMP3).PadLeft(8, " ") + "          " & multi_leng_str.Att_txt & "  " & My.Settings.IVA_SYS3_1 & "% :      " + FormatNumber_SaleDiamelBits(Convert.ToString(Convert.ToDouble(Base3) * Convert.ToDouble(My.Settings.IVA_SYS3_1) / 100.00)).ToString + vbNewLine
                            Case (My.Settings.IVA_SYS4 & "%").PadLeft(3, " ") + " :  " 'p1 = "16% :  "
                                TaxTotal1 = TaxTotal1 + p3 + Convert.ToString(IMP3).PadLeft(8, " ") + "          " & multi_leng_str.Att_txt & "  " & My.Settings.IVA_SYS4_1 & "% :      " + FormatNumber_SaleDiamelBits(Convert.ToString(Convert.ToDouble(Base3) * Convert.ToDouble(My.Settings.IVA_SYS4_1) / 100.00)).ToString + vbNewLine
                            Case Else
                                TaxTotal1 = TaxTotal1 + p3 + Convert.ToString(IMP3).PadLeft(8, " ") + "      " + vbNewLine

                        End Select
                    End If


                    ' The fourth group follows the same pattern, using p4, IMP4 and Base4.
                    If Not IMP4 = 0.00 Then
                        Select Case p4
                            Case (My.Settings.IVA_SYS1 & "%").PadLeft(3, " ") + " :  " 'p1 = "16% :  "
                                TaxTotal1 = TaxTotal1 + p4 + Convert.ToString(IMP4).PadLeft(8, " ") + "          " & multi_leng_str.Att_txt & "  " & My.Settings.IVA_SYS1_1 & "% :      " + FormatNumber_SaleDiamelBits(Convert.ToString(Convert.ToDouble(Base4) * Convert.ToDouble(My.Settings.IVA_SYS1_1) / 100.00)).ToString + vbNewLine
                            Case (My.Settings.IVA_SYS2 & "%").PadLeft(3, " ") + " :  " 'p1 = "16% :  "
                                TaxTotal1 = TaxTotal1 + p4 + Convert.ToString(IMP4).PadLeft(8, " ") + "          " & multi_leng_str.Att_txt & "  " & My.Settings.IVA_SYS2_1 & "% :      " + FormatNumber_SaleDiamelBits(Convert.ToString(Convert.ToDouble(Base4) * Convert.ToDouble(My.Settings.IVA_SYS2_1) / 100.00)).ToString + vbNewLine
                            Case (My.Settings.IVA_SYS3 & "%").PadLeft(3, " ") + " :  " 'p1 = "16% :  "
                                TaxTotal1 = TaxTotal1 + p4 + Convert.ToString(IMP4).PadLeft(8, " ") + "          " & multi_leng_str.Att_txt & "  " & My.Settings.IVA_SYS3_1 & "% :      " + FormatNumber_SaleDiamelBits(Convert.ToString(Convert.ToDouble(Base4) * Convert.ToDouble(My.Settings.IVA_SYS3_1) / 100.00)).ToString + vbNewLine
                            Case (My.Settings.IVA_SYS4 & "%").PadLeft(3, " ") + " :  " 'p1 = "16% :  "
                                TaxTotal1 = TaxTotal1 + p4 + Convert.ToString(IMP4).PadLeft(8, " ") + "          " & multi_leng_str.Att_txt & "  " & My.Settings.IVA_SYS4_1 & "% :      " + FormatNumber_SaleDiamelBits(Convert.ToString(Convert.ToDouble(Base4) * Convert.ToDouble(My.Settings.IVA_SYS4_1) / 100.00)).ToString + vbNewLine

                            Case Else
                                TaxTotal1 = TaxTotal1 + p4 + Convert.ToString(IMP4).PadLeft(8, " ") + "      " + vbNewLine
                        End Select
                    End If
                    ' Only the first line gets the extra leading space, because the later lines
                    ' follow embedded vbNewLine breaks.
                    TaxTotal1 = " " + TaxTotal1
                    ' Replaces the plain text Label2 received earlier in the block.
                    Me.Label2.Text = TaxTotal1

                End If
            End If 'fin print tax ^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^
        Catch ex As Exception

            ' Reports failures outside the inner Try blocks, such as a bad id, a failed table fill
            ' or unreadable extra-tax text.
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Passing no id makes iva_calc read it from OrderIDToolStripTextBox. Most errors are already
    ''' reported inside iva_calc, and anything else that escapes it is dropped here without a
    ''' message.
    ''' </summary>
    Private Sub ButtonOrderMonthF_Click(sender As Object, e As EventArgs) Handles ButtonOrderMonthF.Click
        Try
            iva_calc()
        Catch ex As Exception

        End Try

    End Sub

End Class
End Namespace
