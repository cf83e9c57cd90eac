Imports DevExpress.XtraEditors
Imports System.IO

''' <summary>
''' Weight entry control for loose goods, hosted on a form. Each preset button, OK and Close end by
''' setting that form's DialogResult to OK, while the keypad buttons and Clear leave it open.
''' </summary>
Public Class FrmPriceWiseWeight
    Dim oskProcess As Process
    ''' <summary>
    ''' Measure only appears in the visible label. SellingPrice is an Integer, so lblP gets a
    ''' whole-number string such as "60" and never a fractional one. A price of 0 puts "0" there,
    ''' which txtPrice_TextChanged treats as no rate, so any amount gives 0 kg.
    ''' </summary>
    Public Sub New(ByVal Measure As String, ByVal SellingPrice As Integer)
        MyBase.New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        Dim s = SellingPrice
        ' lblPrice is display text only, and nothing reads it back.
        lblPrice.Text = "RS." & s & "MRP PER" & Measure
        ' lblP is hidden and is the only source of the per-unit rate used when a money amount is
        ' converted to weight, so keep it as the bare number.
        lblP.Text = s
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    ''' <summary>
    ''' Turns kilograms into whole grams: the kg text is parsed, multiplied by 1000 and rounded to
    ''' no decimals, so 0.0754 kg gives 75 g. Writing the gram box runs txtgram_TextChanged, which
    ''' sends back 0.075 and trims the kg box to gram precision. A fourth decimal typed there is
    ''' therefore dropped as soon as it is entered. Text that does not parse, such as an empty box,
    ''' a lone point or a lone minus sign, throws, is logged and leaves the gram box as it was.
    ''' </summary>
    Private Sub TextEdit1_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtKg.TextChanged
        Try
            ' The rounded Double reaches Text by implicit conversion, so whole grams show with no
            ' decimal part, for example "1500" rather than "1500.0".
            txtgram.Text = Math.Round(Convert.ToDouble(txtKg.Text) * 1000, 0)
        Catch ex As Exception
            ' File.AppendAllText creates log.txt but not the Setting folder. That folder must
            ' exist under the startup path, or the write itself throws out of this Catch.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Price Wise Weight txtkg Changed" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' txtKg and txtgram each rewrite the other from their own TextChanged, so one edit sets off a
    ''' round trip. It ends when the rounded value comes back equal to the number the box already
    ''' holds: 1.5 kg gives 1500 g, which gives back 1.5.
    ''' </summary>
    Private Sub txtgram_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtgram.TextChanged
        Try
            ' Three decimals keep one-gram resolution in kilograms: 1234 g gives 1.234. A
            ' fractional entry such as 1234.6 g gives 1.235, after which the kg handler rewrites
            ' the gram box to 1235. A gram box that does not parse, for example an empty one,
            ' throws here before the kg box is touched.
            Dim kg As Double = Math.Round(Convert.ToDouble(txtgram.Text) / 1000, 3)
            Dim cur As Double
            ' Numbers are compared, not text, so the user's own wording of an equal weight
            ' survives. A kg box holding "1.50" gives 1500 g, which maps back to 1.5, so "1.50" is
            ' kept. An empty or unparsable kg box fails TryParse and is always overwritten.
            If Not Double.TryParse(txtKg.Text, cur) OrElse cur <> kg Then
                txtKg.Text = kg
            End If
        Catch ex As Exception
            ' Every handler logs the same way, appending to log.txt in the Setting folder: a blank
            ' line, a label naming the control or event, the full exception text, then the stack
            ' trace from its last lowercase c onward.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Price Wise Weight txtgram Changed" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Converts money into weight as amount divided by rate, rounded to three decimals. With a rate
    ''' of 60, an amount of 45 gives 0.75 kg, and the kg handler then fills in 750 g. lblP.Text is
    ''' turned into a Double by implicit conversion, so it must hold plain digits.
    ''' </summary>
    Private Sub txtPrice_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtPrice.TextChanged
        ' This handler writes only txtKg, and neither weight handler writes txtPrice, so typing or
        ' choosing a weight never changes the money box; the conversion runs from money to weight
        ' only.
        Try
            ' A blank or zero rate forces 0 kg instead of dividing, and that 0 also flows on into
            ' the gram box.
            If lblP.Text.ToString = "" Or lblP.Text.ToString = "0" Then
                txtKg.Text = 0
            Else
                ' With a rate of 60, an amount of 10 gives 0.1666…, stored as 0.167 kg. The kg
                ' handler then shows 167 g, and the gram handler finds 0.167 already there and
                ' stops. With a nonzero rate, an empty money box throws in this conversion, is
                ' logged, and leaves both weight boxes holding their earlier values.
                txtKg.Text = Math.Round(Convert.ToDouble(txtPrice.Text) / lblP.Text, 3)
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Price Wise Weight txtprice Changed" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' An empty kg box is set to "0" before closing. This also runs the kg handler and writes 0
    ''' into the gram box, so neither weight box is blank after OK.
    ''' </summary>
    Private Sub SimpleButton1_Click_1(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        Try
            ' Only an exactly empty kg box is replaced. Any other text, even one that does not
            ' parse, is left as it is, and the host form still gets OK.
            If txtKg.Text = "" Then
                txtKg.Text = "0"
            End If
            ' Setting DialogResult on the form that holds this control closes it when that form is
            ' shown modally. If the control is not on a form, FindForm returns Nothing and the
            ' resulting error is only logged.
            Me.FindForm().DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Price Wise Weight OK button" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' The gram value must be written before DialogResult is set, because the gram handler fills
    ''' txtKg during this assignment. So 50 g leaves 0.05 in the kg box by the time the host form
    ''' closes. Every preset button below follows the same order.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles b50.Click
        Try
            ' Gram presets never read or change txtPrice, so after one the money box can still
            ' hold an amount that no longer matches the weight chosen.
            txtgram.Text = 50
            Me.FindForm().DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Price Wise Weight gram 50button" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' 100 g comes back as 0.1 in the kg box. Each preset from here to b900_Click differs only in
    ''' the number it writes and the label in its log entry, so the same change has to be made in
    ''' each of them and in b650, b750 and b850 further down.
    ''' </summary>
    Private Sub b100_Click(sender As System.Object, e As System.EventArgs) Handles b100.Click
        Try
            txtgram.Text = 100
            Me.FindForm().DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Price Wise Weight gram 100button" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' 150 g gives 0.15 kg. Every gram preset is a multiple of 50, so none of them produces more
    ''' than two decimals in the kg box and none is trimmed by the round trip.
    ''' </summary>
    Private Sub b150_Click(sender As System.Object, e As System.EventArgs) Handles b150.Click
        Try
            txtgram.Text = 150
            Me.FindForm().DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Price Wise Weight gram button150" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub b200_Click(sender As System.Object, e As System.EventArgs) Handles b200.Click
        Try
            txtgram.Text = 200
            Me.FindForm().DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Price Wise Weight gram button200" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub b250_Click(sender As System.Object, e As System.EventArgs) Handles b250.Click
        Try
            txtgram.Text = 250
            Me.FindForm().DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Price Wise Weight gram button250" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub b300_Click(sender As System.Object, e As System.EventArgs) Handles b300.Click
        Try
            txtgram.Text = 300
            Me.FindForm().DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Price Wise Weight gram button300" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub b350_Click(sender As System.Object, e As System.EventArgs) Handles b350.Click
        Try
            txtgram.Text = 350
            Me.FindForm().DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Price Wise Weight gram button350" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub b400_Click(sender As System.Object, e As System.EventArgs) Handles b400.Click
        Try
            txtgram.Text = 400
            Me.FindForm().DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Price Wise Weight gram button400" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub b450_Click(sender As System.Object, e As System.EventArgs) Handles b450.Click
        Try
            txtgram.Text = 450
            Me.FindForm().DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Price Wise Weight gram button450" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub b500_Click(sender As System.Object, e As System.EventArgs) Handles b500.Click
        Try
            txtgram.Text = 500
            Me.FindForm().DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Price Wise Weight gram button500" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub b550_Click(sender As System.Object, e As System.EventArgs) Handles b550.Click
        Try
            txtgram.Text = 550
            Me.FindForm().DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Price Wise Weight gram button550" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub b600_Click(sender As System.Object, e As System.EventArgs) Handles b600.Click
        Try
            txtgram.Text = 600
            Me.FindForm().DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Price Wise Weight gram button600" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' The 50-gram steps stop at 600 here. 650, 750 and 850 are set by handlers placed after the
    ''' keypad code, and this one gives 0.7 kg.
    ''' </summary>
    Private Sub b700_Click(sender As System.Object, e As System.EventArgs) Handles b700.Click
        Try
            txtgram.Text = 700
            Me.FindForm().DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Price Wise Weight gram button700" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub b800_Click(sender As System.Object, e As System.EventArgs) Handles b800.Click
        Try
            txtgram.Text = 800
            Me.FindForm().DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Price Wise Weight gram button800" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub b900_Click(sender As System.Object, e As System.EventArgs) Handles b900.Click
        Try
            txtgram.Text = 900
            Me.FindForm().DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Price Wise Weight gram button900" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Kilogram presets write txtKg instead, so the chain runs the other way: the kg handler puts
    ''' 1000 in the gram box, the gram handler computes 1 and leaves the kg box alone, and only then
    ''' is DialogResult set. Like the gram presets, these leave txtPrice untouched.
    ''' </summary>
    Private Sub btn1_Click(sender As System.Object, e As System.EventArgs) Handles btn1.Click
        Try
            txtKg.Text = 1
            Me.FindForm().DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Price Wise Weight KG button1" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' The Double 1.5 becomes the kg text through implicit conversion. 1500 g follows, and the
    ''' returning 1.5 equals it, so no further rewrite happens.
    ''' </summary>
    Private Sub btn1Dot5_Click(sender As System.Object, e As System.EventArgs) Handles btn1Dot5.Click
        Try
            txtKg.Text = 1.5
            Me.FindForm().DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Price Wise Weight KG button1.5" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Whole-kilogram presets such as this one write an Integer, which converts to "2" and returns
    ''' as 2000 g.
    ''' </summary>
    Private Sub btn2_Click(sender As System.Object, e As System.EventArgs) Handles btn2.Click
        Try
            txtKg.Text = 2
            Me.FindForm().DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Price Wise Weight KG button2" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub btn2dot5_Click(sender As System.Object, e As System.EventArgs) Handles btn2dot5.Click
        Try
            txtKg.Text = 2.5
            Me.FindForm().DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Price Wise Weight KG button2.5" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub btn3_Click(sender As System.Object, e As System.EventArgs) Handles btn3.Click
        Try
            txtKg.Text = 3
            Me.FindForm().DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Price Wise Weight KG button3" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub btn3dot5_Click(sender As System.Object, e As System.EventArgs) Handles btn3dot5.Click
        Try
            txtKg.Text = 3.5
            Me.FindForm().DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Price Wise Weight KG button3.5" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub btn4_Click(sender As System.Object, e As System.EventArgs) Handles btn4.Click
        Try
            txtKg.Text = 4
            Me.FindForm().DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Price Wise Weight KG button4" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub btn4dot5_Click(sender As System.Object, e As System.EventArgs) Handles btn4dot5.Click
        Try
            txtKg.Text = 4.5
            Me.FindForm().DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Price Wise Weight KG button4.5" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub btn5_Click(sender As System.Object, e As System.EventArgs) Handles btn5.Click
        Try
            txtKg.Text = 5
            Me.FindForm().DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Price Wise Weight KG button5" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub btn6_Click(sender As System.Object, e As System.EventArgs) Handles btn6.Click
        Try
            txtKg.Text = 6
            Me.FindForm().DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Price Wise Weight KG button6" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub btn7_Click(sender As System.Object, e As System.EventArgs) Handles btn7.Click
        Try
            txtKg.Text = 7
            Me.FindForm().DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Price Wise Weight KG button7" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub btn8_Click(sender As System.Object, e As System.EventArgs) Handles btn8.Click
        Try
            txtKg.Text = 8
            Me.FindForm().DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Price Wise Weight KG button8" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub btn9_Click(sender As System.Object, e As System.EventArgs) Handles btn9.Click
        Try
            txtKg.Text = 9
            Me.FindForm().DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Price Wise Weight KG button9" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' 10 kg, which becomes 10000 g, is the largest weight any preset sets.
    ''' </summary>
    Private Sub btn10_Click(sender As System.Object, e As System.EventArgs) Handles btn10.Click
        Try
            txtKg.Text = 10
            Me.FindForm().DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Price Wise Weight KG button10" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Close sets the same OK result as a confirmed entry and leaves all three boxes as they are,
    ''' so the result alone does not show whether a weight was chosen.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton2.Click
        Try
            Me.FindForm().DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Price Wise Weight Close button" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Ends the process held in oskProcess if it is still running, then closes that Process object
    ''' and clears the field, so a second call finds Nothing and does nothing.
    ''' </summary>
    Private Sub closeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If oskProcess IsNot Nothing Then
            If Not oskProcess.HasExited Then
                oskProcess.Kill()
            End If

            oskProcess.Close()
            oskProcess = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Keypad digits are appended to the money box, and every keystroke re-runs the money-to-weight
    ''' conversion. With a rate of 60, pressing 4 then 5 shows 0.067 kg and then 0.75 kg.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton4.Click
        If txtPrice.Text <> "" Then
            txtPrice.Text += "7"
        Else
            txtPrice.Text = "7"
        End If
    End Sub

    ''' <summary>
    ''' This handler enters 8. The keypad handlers' names do not follow their digits; for example,
    ''' SimpleButton7 enters 1 and SimpleButton12 enters 4.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton5.Click
        If txtPrice.Text <> "" Then
            txtPrice.Text += "8"
        Else
            txtPrice.Text = "8"
        End If
    End Sub


    ''' <summary>
    ''' Keypad handlers have no Try of their own. Changing txtPrice runs txtPrice_TextChanged, which
    ''' catches and logs a failed conversion itself.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton6.Click
        If txtPrice.Text <> "" Then
            txtPrice.Text += "9"
        Else
            txtPrice.Text = "9"
        End If
    End Sub


    Private Sub SimpleButton12_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton12.Click
        If txtPrice.Text <> "" Then
            txtPrice.Text += "4"
        Else
            txtPrice.Text = "4"
        End If
    End Sub

    Private Sub SimpleButton11_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton11.Click
        If txtPrice.Text <> "" Then
            txtPrice.Text += "5"
        Else
            txtPrice.Text = "5"
        End If
    End Sub

    Private Sub SimpleButton10_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton10.Click
        If txtPrice.Text <> "" Then
            txtPrice.Text += "6"
        Else
            txtPrice.Text = "6"
        End If
    End Sub

    Private Sub SimpleButton7_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton7.Click
        If txtPrice.Text <> "" Then
            txtPrice.Text += "1"
        Else
            txtPrice.Text = "1"
        End If
    End Sub

    ''' <summary>
    ''' With a rate of 60, pressing 1 then 2 shows 0.017 kg (17 g) and then 0.2 kg (200 g), since
    ''' 1/60 rounds up at the third decimal and 12/60 is exact.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton3.Click
        If txtPrice.Text <> "" Then
            txtPrice.Text += "2"
        Else
            txtPrice.Text = "2"
        End If
    End Sub

    Private Sub SimpleButton9_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton9.Click
        If txtPrice.Text <> "" Then
            txtPrice.Text += "3"
        Else
            txtPrice.Text = "3"
        End If
    End Sub

    ''' <summary>
    ''' Zero is ignored while the box is empty, so an amount never starts with a leading zero.
    ''' </summary>
    Private Sub SimpleButton8_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton8.Click
        ' Because a leading zero is refused, an amount below 1 has to begin with the point button,
        ' which supplies the zero itself.
        If txtPrice.Text <> "" Then
            txtPrice.Text += "0"
        End If
    End Sub


    ''' <summary>
    ''' A point pressed on an empty box starts the amount as "0.".
    ''' </summary>
    Private Sub SimpleButton13_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton13.Click
        If txtPrice.Text <> "" Then
            ' Only the first point is accepted, so the amount holds at most one. At a rate of 60,
            ' "0.5" then gives 0.008 kg, which the kg handler shows as 8 g.
            If Not txtPrice.Text.Contains(".") Then txtPrice.Text += "."
        Else
            ' Both characters are written in one assignment, so the conversion runs once on "0."
            ' and never on a lone point, which would not parse.
            txtPrice.Text = "0" & "."
        End If
    End Sub
    ''' <summary>
    ''' 650 g gives 0.65 kg. This handler and the two after it fill the gaps in the 50-gram run
    ''' above and keep its order of writing the gram box before setting DialogResult.
    ''' </summary>
    Private Sub b650_Click(sender As System.Object, e As System.EventArgs) Handles b650.Click
        Try
            txtgram.Text = 650
            Me.FindForm().DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Price Wise Weight gram button650" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub b750_Click(sender As System.Object, e As System.EventArgs) Handles b750.Click
        Try
            txtgram.Text = 750
            Me.FindForm().DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Price Wise Weight gram button750" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub b850_Click(sender As System.Object, e As System.EventArgs) Handles b850.Click
        Try
            txtgram.Text = 850
            Me.FindForm().DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Price Wise Weight gram button850" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


    ''' <summary>
    ''' Clear blanks all three boxes but not lblP, so the rate from the constructor stays for the
    ''' next entry. With a nonzero rate, each blank assignment that changes a box runs that box's
    ''' handler, whose conversion of the empty text throws and is logged, so the boxes stay empty.
    ''' With a rate of 0, blanking txtPrice sets txtKg to 0, and the kg handler then sets the gram
    ''' box to 0 again.
    ''' </summary>
    Private Sub SimpleButton17_Click(sender As System.Object, e As System.EventArgs) Handles BtnClear.Click
        Try
            txtgram.Text = ""
            txtKg.Text = ""
            txtPrice.Text = ""
            ' Focus returns to the kg box, which is first in tab order.
            txtKg.Focus()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Price Wise Clear Btn" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
