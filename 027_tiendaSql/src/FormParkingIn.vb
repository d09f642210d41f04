' Registers a car entering the car park and prints its entry ticket. Pressing Print, or clicking
' the barcode label, calls 生成停车票, which inserts a row into exParkingSystem. That method then
' builds a numeric ticket code from the entrance, ticket type, time, date and the new row id, and
' stores the code back on that row. The print handler turns the code into ticket text for
' FormTicketLPT. Timer2 then returns focus to the plate box for the next car, and the form's
' position is saved on closing and restored on load.
Imports DORVOLIO
Imports DORVOLIO.win
Imports DORVOLIO.vb
Namespace tienda_Sql
Public Class FormParkingIn

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        LabelTime.Text = Now.ToLongTimeString
    End Sub
    Private Sub TextBoxCarmark_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBoxCarNumber.KeyUp

        If e.KeyCode = Keys.Enter Then
            TextBoxCarNumber.Text = TextBoxCarNumber.Text.ToUpper
            ButtonPrint.Focus()
        End If
    End Sub

    Private Sub ButtonPrint_GotFocus(sender As Object, e As EventArgs) Handles ButtonPrint.GotFocus, ButtonPrint.MouseHover
        ButtonPrint.BackColor = Color.OrangeRed
    End Sub
    Private Sub ButtonPrint_LostFocus(sender As Object, e As EventArgs) Handles ButtonPrint.LostFocus, ButtonPrint.MouseLeave
        ButtonPrint.BackColor = Color.White
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' Timer2 acts as a one-shot delay: it switches itself off so focus returns to the plate
        ' box only once after each print.
        Timer2.Enabled = False
        TextBoxCarNumber.Focus()
        TextBoxCarNumber.SelectAll()
    End Sub

    Private Sub FormParkingIn_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        TextBoxCarNumber.Focus()
        TextBoxCarNumber.SelectAll()
    End Sub

    Function NewParkingID(CarNumber As String)
        ' Doubling apostrophes lets plates containing quotes pass through the literal, and
        ' scope_identity in the same batch returns the ParkingID of the row just inserted.
        Dim str As String = "INSERT INTO [exParkingSystem] (CarNumber,ParkInDate) values (N'" & CarNumber.Replace("'", "''") & "',GETDATE()) select scope_identity()"
        Return SQL_quiry1(str, False, False)
    End Function
    Private Sub ButtonPrint_Click(sender As Object, e As EventArgs) Handles ButtonPrint.Click
        Dim EJPbar, remark As String
        winformCtrl.Chkfonts()

        生成停车票(lbCode, lbBarcode, Now, "999", "1", "0", 4, 6, 6)
        ' The code label separates its fields with double spaces, and those are stripped here for
        ' the printed number.
        barcodeNo = lbCode.Text.Replace("  ", "")

        EJPbar = "Tickets de entrada".PadRight(25) & Now.ToShortTimeString.PadLeft(15) & vbCrLf & vbCrLf
        ' Chr(29) followed by "!" is the ESC/POS character-size command; the next byte comes from
        ' settings, so only the plate line uses that size.
        EJPbar = EJPbar + Chr(29) + "!" & Chr(My.Settings.prn_LPTFont) + "Matricula   " + TextBoxCarNumber.Text.ToUpper & vbCrLf & ClassPrintTicket.NewFontSize(0) & vbCrLf
        Dim blNum As Integer = CInt(My.Settings.PrnOneLineWords)
        Dim blank As String = ""
        ' The dashed rule is as many characters as the configured printer line width.
        blank = blank.PadRight(blNum, "-")
        EJPbar = EJPbar + blank + vbCrLf
        remark = My.Settings.foot_txt
        Dim remark1 = My.Settings.foot_txt2
        Dim remark2 = My.Settings.foot_txt3
        EJPbar = EJPbar + remark + vbCrLf
        ' The first footer line is always printed, but the second and third only when not empty.
        If Not remark1 = "" Then EJPbar = EJPbar + remark1 + vbCrLf
        If Not remark2 = "" Then EJPbar = EJPbar + remark2 + vbCrLf
        EJPbar = EJPbar + vbCrLf
        EJPbar = EJPbar + "NO.COD." + barcodeNo + vbCrLf
        FormTicketLPT.PrintTicket(EJPbar, Now, Now, False, 0, "")

        Timer2.Enabled = True
        barcodeNo = ""
    End Sub
    Private Sub 生成停车票(LabelEJP As Label, LabelBarcode As Label, time1 As DateTime, Optional TicketNO As String = "999", Optional Entre As String = "1", Optional TicketType As String = "0", Optional FTime As Integer = 4, Optional FDate As Integer = 6, Optional F_TicketNO As Integer = 6)
        ' The ticket number is the new ParkingID returned by the insert, so every call adds a row.
        TicketNO = NewParkingID(TextBoxCarNumber.Text.ToUpper)
        Dim ParkingID As String = TicketNO
        F_TicketNO = MsSQL.GetSettings2("ParkingRate_F_NumericTicketNO", 2, "6")
        ' Long ids keep their leading digits: 1234567 with width 6 becomes 123456.
        If TicketNO.Length > F_TicketNO Then TicketNO = TicketNO.Substring(0, F_TicketNO)
        ' Padding with spaces and then replacing them gives zero padding, so entrance "1" with
        ' width 3 becomes "001".
        Dim nextNo As String = Entre.PadLeft(MsSQL.GetSettings2("ParkingRate_FEntre_Numeric", 2, "3")).Replace(" ", "0")
        LabelEJP.Text = nextNo & "  "

        nextNo = TicketType.PadLeft(MsSQL.GetSettings2("ParkingRate_FType_Numeric", 2, "1")).Replace(" ", "0")
        LabelEJP.Text = LabelEJP.Text & nextNo & "  "
        nextNo = Format(time1, "HHmm").PadLeft(MsSQL.GetSettings2("ParkingRate_FTime_Numeric", 2, "4")).Replace(" ", "0")
        LabelEJP.Text = LabelEJP.Text & nextNo & "  "
        ' The "d" format has no leading zero, so a one-digit day gives five characters, which are
        ' padded to six with a zero.
        nextNo = Format(time1, "dMMyy").PadLeft(MsSQL.GetSettings2("ParkingRate_FDate_Numeric", 2, "6")).Replace(" ", "0")
        LabelEJP.Text = LabelEJP.Text & nextNo & "  "

        ' Short ids are zero-filled, so id 42 with width 6 becomes 000042.
        nextNo = TicketNO.PadLeft(F_TicketNO).Replace(" ", "0")
        LabelEJP.Text = LabelEJP.Text & nextNo

        ' The stored TicketNo has every space removed and is matched to the row through the
        ' ParkingID kept before truncation.
        SQL_quiry1("update exParkingSystem set TicketNo=N'" & LabelEJP.Text.Replace(" ", "") & "' where ParkingID=" & ParkingID, False, False)
        ' The barcode text is the Code128 encoding of the code without its separators.
        LabelBarcode.Text = DORVOLIO.vb.BarcodeMaker.StringToCode128(LabelEJP.Text.Replace("  ", ""))
    End Sub

    Private Sub NumCash_GotFocus(sender As Object, e As EventArgs) Handles TextBoxCarNumber.GotFocus
        sender.SelectAll()
    End Sub
    Private Sub lbBarcode_Click(sender As Object, e As EventArgs) Handles lbBarcode.Click
        生成停车票(lbCode, lbBarcode, Now, "999", "1", "0", 4, 6, 6)
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim aa = New FormAdvPlan

        aa.Show()
        aa.title = "Lista de parking ticket"
        aa.ButtonSQLStr.Text = "Busca"
        ' Every parking row is listed, ordered by id, in a FormAdvPlan window with its date filter
        ' and search hidden.
        aa.sqlstr0 = " 
SELECT   ParkingID, CarNumber, TicketNo, ParkInDate, OrderID,ParkOutDate, Total
FROM      exParkingSystem
ORDER BY ParkingID"
        aa.downloadDatas()
        aa.exitme = True
        aa.UcSelectDatetime1.Visible = False
        aa.ToolStripTextBox1.Visible = False
        aa.查找ToolStripMenuItem.Visible = False

    End Sub

    Private Sub FormParkingIn_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The plate box length is capped by a setting, and the NumericUpDown handler applies that
        ' cap again.
        TextBoxCarNumber.MaxLength = My.Settings.exParkingMatticulaNumber
        Me.Location = My.Settings.FormParkingIn

    End Sub
    Private Sub NumericUpDown1_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown1.ValueChanged
        TextBoxCarNumber.MaxLength = My.Settings.exParkingMatticulaNumber

    End Sub

    Private Sub FormParkingIn_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The location saved here is the one FormParkingIn_Load restores next time.
        My.Settings.FormParkingIn = Me.Location
    End Sub
End Class
End Namespace
