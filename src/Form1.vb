''' <summary>
''' Computes gearing and performance figures for a model car: final ratio from tooth counts, top rpm
''' as a product of two inputs, top speed and rollout from tyre diameter, weight-to-power,
''' acceleration from a timed distance, and gear module, pitch and tooth count. Every value lives as
''' text in a control, and each button converts its inputs implicitly under the current culture and
''' writes one or more result boxes. Some results feed later steps through TextChanged handlers,
''' which copy the value into a speed input and blank the old speed results. KeyPress filters limit
''' numeric fields to digits and one comma, and hovering a control shows help in RichTextBox1.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Final ratio = (crown teeth / pinion teeth) × differential ratio. With the defaults 50, 6 and
    ''' 1 the result is 8,333…, which goes to TextBox2. TextBox2's TextChanged handler then copies
    ''' it into TextBox10 for the speed calculation.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Tooth counts are read as Integer here, so a fractional entry is rounded to a whole
        ' number by the conversion.
        Dim Denti_A As Integer = ComboBox1.Text
        Dim Denti_B As Integer = ComboBox2.Text
        Dim rap_diff As Double = TextBox1.Text
        ' The / operator works in Double even on two Integers, so 50 / 6 is not truncated to 8. A
        ' pinion count of 0 yields Infinity rather than an exception.
        Dim Risultato As Double = (Denti_A / Denti_B) * rap_diff
        TextBox2.Text = Risultato
    End Sub

    ''' <summary>
    ''' Seeds the inputs of the ratio, speed, weight and acceleration calculations so each button
    ''' gives a result on first click. These assignments fire TextChanged handlers, so their order
    ''' matters. TextBox6 = 0 copies 0 into TextBox9 and blanks the speed results, and only the
    ''' later TextBox9 = 10000 leaves 10000 there; swapping those two lines would leave TextBox9 at
    ''' 0. Likewise TextBox3 = 1 already pushes 1 into TextBox10 before TextBox10 is set directly.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox1.Text = 50
        ComboBox2.Text = 6
        ComboBox3.Text = 6
        ComboBox4.Text = 50
        ' A numeric literal assigned to Text is formatted with the current culture, so 8.45 shows
        ' as 8,45 where the comma is the decimal separator, matching what the KeyPress filters
        ' produce.
        ComboBox5.Text = 8.45
        TextBox1.Text = 1
        TextBox3.Text = 1
        TextBox5.Text = 1000
        TextBox6.Text = 0
        TextBox7.Text = 60
        TextBox8.Text = 0
        TextBox9.Text = 10000
        TextBox10.Text = 1
        TextBox11.Text = 1300
        TextBox12.Text = 200
        TextBox14.Text = 10
        TextBox15.Text = 3
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Unlike Button1, tooth counts here are Double, so a fractional entry is kept as typed.
        Dim Denti_A As Double = ComboBox4.Text
        Dim Denti_B As Double = ComboBox3.Text
        Dim rap_fin As Double = TextBox3.Text
        ' Inverts Button1's formula: differential ratio = final ratio × pinion teeth / crown
        ' teeth. The defaults 1, 6 and 50 give 0,12. Feeding Button1's 8,333… back with 6 and 50
        ' returns 1.
        Dim Resultato_1 As Double = (rap_fin * Denti_B) / Denti_A
        TextBox4.Text = Resultato_1
    End Sub

    ''' <summary>
    ''' The same filter is repeated for the other numeric text boxes, differing only in the box
    ''' whose current text it checks.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        Dim Keyasci As Short = Asc(e.KeyChar)
        ' Codes below 48 (the digit 0) are rejected unless they are backspace (8), code 24, a
        ' period or a comma; codes above 57 (the digit 9) are rejected by the next line. A
        ' rejected key becomes code 0, which the text box does not insert.
        If Keyasci < 48 And Keyasci <> 24 And Keyasci <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then Keyasci = 0
        If Keyasci > 57 Then Keyasci = 0
        ' A period is turned into a comma, so the comma is the only decimal separator that ever
        ' reaches the field. The implicit conversions read it as a decimal point only under a
        ' culture that uses the comma.
        If e.KeyChar = "." Then Keyasci = 44
        ' A comma cannot be the first character, so a typed value never begins with the separator.
        If TextBox1.TextLength = 0 And Keyasci = 44 Then Keyasci = 0
        ' A second comma is dropped once one is present. A typed comma can never sit at index 0,
        ' so the > 0 test finds any comma typed earlier.
        If Keyasci = 44 And TextBox1.Text.IndexOf(",") > 0 Then Keyasci = 0
        e.KeyChar = Chr(Keyasci)
    End Sub

    Private Sub TextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress

    End Sub

    Private Sub TextBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.MouseLeave
        RichTextBox1.Text = ""
    End Sub

    ''' <summary>
    ''' Hovering shows a help text in RichTextBox1 and the matching MouseLeave handler empties it
    ''' again; the other MouseMove/MouseLeave pairs below follow this pattern with their own text.
    ''' </summary>
    Private Sub TextBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox1.MouseMove
        Dim Mess_1 As String = "Rapporto del differenziale/trasmissione conosciuto, indicato dal costruttore, in assenza della trasmissione (Telai Formula o Pan 2wd il valore è 1"
        RichTextBox1.Text = Mess_1

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub TextBox4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox4.KeyPress

    End Sub

    Private Sub TextBox3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox3.KeyPress
        Dim Keyasci As Short = Asc(e.KeyChar)
        If Keyasci < 48 And Keyasci <> 24 And Keyasci <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then Keyasci = 0
        If Keyasci > 57 Then Keyasci = 0
        If e.KeyChar = "." Then Keyasci = 44
        If TextBox3.TextLength = 0 And Keyasci = 44 Then Keyasci = 0
        If Keyasci = 44 And TextBox3.Text.IndexOf(",") > 0 Then Keyasci = 0
        e.KeyChar = Chr(Keyasci)
    End Sub

    Private Sub TextBox6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox6.KeyPress
        Dim Keyasci As Short = Asc(e.KeyChar)
        If Keyasci < 48 And Keyasci <> 24 And Keyasci <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then Keyasci = 0
        If Keyasci > 57 Then Keyasci = 0
        If e.KeyChar = "." Then Keyasci = 44
        If TextBox6.TextLength = 0 And Keyasci = 44 Then Keyasci = 0
        If Keyasci = 44 And TextBox6.Text.IndexOf(",") > 0 Then Keyasci = 0
        e.KeyChar = Chr(Keyasci)
    End Sub

    Private Sub TextBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox6.MouseLeave
        RichTextBox1.Text = ""
    End Sub

    Private Sub TextBox6_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox6.MouseMove
        Dim Messaggio_6 As String = "Valore di giri (Rpm) massimo raggiungibile"
        RichTextBox1.Text = Messaggio_6
    End Sub

    ''' <summary>
    ''' Keeps TextBox9, the rpm input of the speed calculation, in step with the computed maximum
    ''' rpm. It blanks the speed, circumference and rollout results because they came from the
    ''' previous rpm. A manual edit of TextBox9 is overwritten the next time TextBox6 changes.
    ''' </summary>
    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.TextChanged
        Dim Giri As Double = TextBox6.Text
        TextBox9.Text = Giri
        TextBox8.Text = ""
        TextBox17.Text = ""
        TextBox18.Text = ""
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim Volt As Double = TextBox5.Text
        Dim KV As Double = ComboBox5.Text
        ' Maximum rpm = TextBox5 × ComboBox5; the defaults give 1000 × 8,45 = 8450. Writing
        ' TextBox6 fires its TextChanged handler, which carries 8450 into TextBox9.
        Dim Rpm_max As Double = Volt * KV
        TextBox6.Text = Rpm_max
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' π is taken as 3,14, so circumference and speed come out about 0,05% below the value with
        ' full π.
        Dim Pi_Greco As Double = 3.14
        Dim diam_gomma As Double = TextBox7.Text
        Dim rap_fin As Double = TextBox10.Text
        Dim giri_motore As Double = TextBox9.Text
        ' Circumference is in the diameter's unit; the default 60 gives 188,4, shown in TextBox17.
        Dim C_gomma As Double = diam_gomma * Pi_Greco
        TextBox17.Text = C_gomma
        ' Wheel revolutions per minute = motor rpm / final ratio; with the defaults, 10000 / 1 =
        ' 10000.
        Dim giri_gomma As Double = giri_motore / rap_fin
        ' Distance per hour: 10000 × 188,4 × 60 = 113 040 000. Dividing by 1 000 000 turns
        ' millimetres into kilometres, which gives 113,04 km/h. The result holds only when the
        ' diameter is in millimetres and TextBox9 is in revolutions per minute.
        Dim Mm_h As Double = (giri_gomma * C_gomma) * 60
        Dim Km_h As Double = Mm_h / 1000000
        TextBox8.Text = Km_h
        ' Rollout is the distance travelled per motor revolution: 188,4 / 1 = 188,4. With
        ' Button1's ratio of 8,333… it becomes about 22,6, and the top speed drops to about 13,6.
        TextBox18.Text = C_gomma / rap_fin

    End Sub

    Private Sub TextBox2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.MouseEnter

    End Sub

    Private Sub TextBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.MouseLeave
        RichTextBox1.Text = ""
    End Sub

    Private Sub TextBox2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox2.MouseMove
        Dim Mess_2 As String = "Rapporto finale, indica quanti giri motore sono necessari per far compiere un giro alla ruota, es. 1:1 un giro motore corrisponde a un giro della ruota, es. rap. 5:1 cinque giri di motore producono un giro della ruota"""
        RichTextBox1.Text = Mess_2
    End Sub

    ''' <summary>
    ''' Carries Button1's final ratio into TextBox10 and blanks the three speed results. TextBox3
    ''' also writes TextBox10, so TextBox10 holds whichever of the two changed last.
    ''' </summary>
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        Dim rap As Double = TextBox2.Text
        TextBox10.Text = rap
        TextBox8.Text = ""
        TextBox17.Text = ""
        TextBox18.Text = ""
    End Sub

    Private Sub TextBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.MouseLeave
        RichTextBox1.Text = ""
    End Sub

    Private Sub TextBox3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox3.MouseMove
        Dim Messagio_3 As String = "Rapporto finale conosciuto, indicato dal costruttore"
        RichTextBox1.Text = Messagio_3
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        ' The empty check comes first because converting empty text to Double throws. Clearing
        ' TextBox3 therefore blanks TextBox10 too, instead of failing.
        If TextBox3.Text = "" Then
            TextBox10.Text = ""
            Exit Sub
        End If
        ' Going through a Double reformats the text, so an entry such as 08 reaches TextBox10 as
        ' 8.
        Dim rap_fin As Double = TextBox3.Text
        TextBox10.Text = rap_fin
    End Sub

    Private Sub TextBox7_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox7.KeyPress
        Dim Keyasci As Short = Asc(e.KeyChar)
        If Keyasci < 48 And Keyasci <> 24 And Keyasci <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then Keyasci = 0
        If Keyasci > 57 Then Keyasci = 0
        If e.KeyChar = "." Then Keyasci = 44
        If TextBox7.TextLength = 0 And Keyasci = 44 Then Keyasci = 0
        If Keyasci = 44 And TextBox7.Text.IndexOf(",") > 0 Then Keyasci = 0
        e.KeyChar = Chr(Keyasci)
    End Sub

    Private Sub TextBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox7.MouseLeave
        RichTextBox1.Text = ""

    End Sub

    Private Sub TextBox7_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox7.MouseMove
        Dim Messagio_7 As String = "Diametro della gomma in mm, un diametro maggiore allunga il rapporto finale"
        RichTextBox1.Text = Messagio_7

    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged

    End Sub

    Private Sub TextBox5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox5.KeyPress
        Dim Keyasci As Short = Asc(e.KeyChar)
        If Keyasci < 48 And Keyasci <> 24 And Keyasci <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then Keyasci = 0
        If Keyasci > 57 Then Keyasci = 0
        If e.KeyChar = "." Then Keyasci = 44
        If TextBox5.TextLength = 0 And Keyasci = 44 Then Keyasci = 0
        If Keyasci = 44 And TextBox5.Text.IndexOf(",") > 0 Then Keyasci = 0
        e.KeyChar = Chr(Keyasci)
    End Sub

    Private Sub TextBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox5.MouseLeave
        RichTextBox1.Text = ""
    End Sub

    Private Sub TextBox5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox5.MouseMove
        Dim Messaggio_5 As String = "Valore fornito dal produttore del motore (ricavabile anche con il Tester per motori), questo valore indica quanti giri fa il motore con 1 volt, es.3000 KV indica che il motore fa 3000 giri per ogni volt, alimentandolo a 8V produce 24.000Rpm"
        RichTextBox1.Text = Messaggio_5
    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged

    End Sub

    ''' <summary>
    ''' TextBox10 can also be typed directly. A typed ratio lasts only until TextBox2 or TextBox3
    ''' changes again and overwrites it.
    ''' </summary>
    Private Sub TextBox10_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox10.KeyPress
        Dim Keyasci As Short = Asc(e.KeyChar)
        If Keyasci < 48 And Keyasci <> 24 And Keyasci <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then Keyasci = 0
        If Keyasci > 57 Then Keyasci = 0
        If e.KeyChar = "." Then Keyasci = 44
        If TextBox10.TextLength = 0 And Keyasci = 44 Then Keyasci = 0
        If Keyasci = 44 And TextBox10.Text.IndexOf(",") > 0 Then Keyasci = 0
        e.KeyChar = Chr(Keyasci)
    End Sub

    Private Sub TextBox10_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox10.MouseLeave
        RichTextBox1.Text = ""
    End Sub

    Private Sub TextBox10_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox10.MouseMove
        Dim Messaggio_10 As String = "Rapporto meccanico finale, ogni giro dell'albero motore produce una certa rotazione della ruota in base al rapporto,  es. rap.1:1 un giro motore equivale a un giro della ruota , rap.5:1 cinque giri di motore producono un giro della ruota"
        RichTextBox1.Text = Messaggio_10
    End Sub

    Private Sub TextBox10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox10.TextChanged

    End Sub

    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click

    End Sub

    Private Sub TextBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox8.MouseLeave
        RichTextBox1.Text = ""
    End Sub

    Private Sub TextBox8_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox8.MouseMove
        Dim Messaggio_8 = "Velocità teorica raggiungibile al massimo dei giri motore"
        RichTextBox1.Text = Messaggio_8
    End Sub

    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged

    End Sub

    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox12_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox12.KeyPress
        Dim Keyasci As Short = Asc(e.KeyChar)
        If Keyasci < 48 And Keyasci <> 24 And Keyasci <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then Keyasci = 0
        If Keyasci > 57 Then Keyasci = 0
        If e.KeyChar = "." Then Keyasci = 44
        If TextBox12.TextLength = 0 And Keyasci = 44 Then Keyasci = 0
        If Keyasci = 44 And TextBox12.Text.IndexOf(",") > 0 Then Keyasci = 0
        e.KeyChar = Chr(Keyasci)
    End Sub



    Private Sub TextBox12_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox12.MouseLeave
        RichTextBox1.Text = ""
    End Sub

    Private Sub TextBox12_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox12.MouseMove
        Dim Messaggio_12 = "Potenza erogata dal motore (Watt), si ricavano dalle specifiche del costruttore o si calcolano tramite amperometro collegato al motore (W=V*I)"
        RichTextBox1.Text = Messaggio_12
    End Sub

    Private Sub TextBox12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox12.TextChanged

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Both inputs are Integer, so a decimal entry admitted by the KeyPress filter is rounded
        ' to a whole number on conversion.
        Dim W_Motor As Integer = TextBox12.Text 'Potenza motore
        Dim gr_auto As Integer = TextBox11.Text 'Peso automodello in gr.
        Dim Gr_per_Kg As Integer = 1000
        Dim Potenza_CV = (W_Motor * 0.0013596) 'La potenza in Cv è la potenza in Watt/1000 * 1,3596
        Dim Peso_kg As Double = gr_auto / Gr_per_Kg 'Il peso è in gr, per trasformarlo in kg divido il Peso per 1000
        ' Kilograms per metric horsepower. The defaults turn 1300 g into 1,3 kg and 200 W into
        ' 0,27192 CV, so the result is 1,3 / 0,27192 ≈ 4,78. A lower value means more power per
        ' kilogram.
        Dim Peso_Normal As Double = Peso_kg / Potenza_CV
        TextBox13.Text = Peso_Normal
    End Sub

    Private Sub TextBox13_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox13.MouseLeave
        RichTextBox1.Text = ""
    End Sub

    Private Sub TextBox13_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox13.MouseMove
        Dim Messaggio_13 As String = "Questo rapporto indica il valore di performance del modello, un valore basso indica migliori prestazioni.                                                                                                                         Porsche 911 GT2 RS rapporto kg/CV 2,21 (620CV)                                                                    X-Ray T4 Brushless 4.5T rapporto kg/CV 1,79 (0,7616CV - 560W)"
        RichTextBox1.Text = Messaggio_13
    End Sub

    Private Sub TextBox13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox13.TextChanged

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub TextBox9_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox9.MouseLeave
        RichTextBox1.Text = ""
    End Sub

    Private Sub TextBox9_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox9.MouseMove
        Dim Messaggio_9 As String = "Giri massimi del motore."
        RichTextBox1.Text = Messaggio_9
    End Sub

    Private Sub TextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.TextChanged

    End Sub

    Private Sub TextBox11_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox11.KeyPress
        Dim Keyasci As Short = Asc(e.KeyChar)
        If Keyasci < 48 And Keyasci <> 24 And Keyasci <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then Keyasci = 0
        If Keyasci > 57 Then Keyasci = 0
        If e.KeyChar = "." Then Keyasci = 44
        If TextBox11.TextLength = 0 And Keyasci = 44 Then Keyasci = 0
        If Keyasci = 44 And TextBox11.Text.IndexOf(",") > 0 Then Keyasci = 0
        e.KeyChar = Chr(Keyasci)
    End Sub

    Private Sub TextBox11_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox11.MouseLeave
        RichTextBox1.Text = ""
    End Sub

    Private Sub TextBox11_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox11.MouseMove
        Dim Messaggio_11 As String = "Peso automodello in gr."
        RichTextBox1.Text = Messaggio_11
    End Sub

    Private Sub TextBox11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox11.TextChanged

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim m As Double = TextBox14.Text
        Dim t As Double = TextBox15.Text
        Dim s As Double = m * 2
        Dim t_quadro As Double = t * t
        ' Assumes a start from rest with constant acceleration, where distance = ½·a·t², so a =
        ' 2·distance / t². The defaults of 10 m in 3 s give 20 / 9 ≈ 2,22 m/s². A time of 0 makes
        ' the Double division return Infinity or NaN rather than raise an error.
        Dim a As Double = s / t_quadro
        TextBox16.Text = a

    End Sub

    Private Sub TextBox14_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox14.KeyPress
        Dim Keyasci As Short = Asc(e.KeyChar)
        If Keyasci < 48 And Keyasci <> 24 And Keyasci <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then Keyasci = 0
        If Keyasci > 57 Then Keyasci = 0
        If e.KeyChar = "." Then Keyasci = 44
        If TextBox14.TextLength = 0 And Keyasci = 44 Then Keyasci = 0
        If Keyasci = 44 And TextBox14.Text.IndexOf(",") > 0 Then Keyasci = 0
        e.KeyChar = Chr(Keyasci)
    End Sub

    Private Sub TextBox14_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox14.MouseLeave
        RichTextBox1.Text = " "
    End Sub

    Private Sub TextBox14_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox14.MouseMove
        Dim Messaggio_14 As String = "Distanza presa come riferimento nella prova (metri)"
        RichTextBox1.Text = Messaggio_14
    End Sub

    Private Sub TextBox14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox14.TextChanged

    End Sub

    Private Sub TextBox15_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox15.KeyPress
        Dim Keyasci As Short = Asc(e.KeyChar)
        If Keyasci < 48 And Keyasci <> 24 And Keyasci <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then Keyasci = 0
        If Keyasci > 57 Then Keyasci = 0
        If e.KeyChar = "." Then Keyasci = 44
        If TextBox15.TextLength = 0 And Keyasci = 44 Then Keyasci = 0
        If Keyasci = 44 And TextBox15.Text.IndexOf(",") > 0 Then Keyasci = 0
        e.KeyChar = Chr(Keyasci)
    End Sub

    Private Sub TextBox15_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox15.MouseLeave
        RichTextBox1.Text = ""
    End Sub

    Private Sub TextBox15_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox15.MouseMove
        Dim Messaggio_15 As String = "Tempo in secondi necessario a percorrere la distanza indicata"
        RichTextBox1.Text = Messaggio_15
    End Sub

    Private Sub TextBox15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox15.TextChanged

    End Sub

    Private Sub RichTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox1.TextChanged

    End Sub

    Private Sub TextBox16_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox16.MouseLeave
        RichTextBox1.Text = ""
    End Sub

    Private Sub TextBox16_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox16.MouseMove
        Dim Messaggio_16 As String = "Accellerazione espressa in metri al secondo, un valore alto indica maggiore potenza è grip del modello "
        RichTextBox1.Text = Messaggio_16
    End Sub

    Private Sub TextBox16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox16.TextChanged

    End Sub

    Private Sub ComboBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox5.MouseLeave
        RichTextBox1.Text = ""
    End Sub

    Private Sub ComboBox5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ComboBox5.MouseMove
        Dim Messaggio_V As String = "Voltaggio pacco batterie"
        RichTextBox1.Text = Messaggio_V
    End Sub

    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged

    End Sub

    Private Sub ComboBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox4.MouseLeave
        RichTextBox1.Text = ""
    End Sub

    Private Sub ComboBox4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ComboBox4.MouseMove
        Dim Messaggio_1 As String = "Numero di denti della corona"
        RichTextBox1.Text = Messaggio_1
    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged

    End Sub

    Private Sub ComboBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox3.MouseLeave
        RichTextBox1.Text = ""
    End Sub

    Private Sub ComboBox3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ComboBox3.MouseMove
        Dim Messaggio_2 As String = "Numero di denti del pignone"
        RichTextBox1.Text = Messaggio_2
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged

    End Sub

    Private Sub TextBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.MouseLeave
        RichTextBox1.Text = ""
    End Sub

    Private Sub TextBox4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox4.MouseMove
        Dim Messaggio_4 As String = "Rapporto del differenziale/trasmissione, questo valore non viene sempre fornito dal costruttore con questa funzione si riesce a determinarlo "
        RichTextBox1.Text = Messaggio_4
    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged

    End Sub

    Private Sub ComboBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.MouseLeave
        RichTextBox1.Text = ""
    End Sub

    Private Sub ComboBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ComboBox1.MouseMove
        Dim Messaggio_1 As String = "Numero di denti della corona"
        RichTextBox1.Text = Messaggio_1
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    Private Sub ComboBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.MouseLeave
        RichTextBox1.Text = ""
    End Sub

    Private Sub ComboBox2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ComboBox2.MouseMove
        Dim Messaggio_2 As String = "Numero di denti del pignone"
        RichTextBox1.Text = Messaggio_2
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged

    End Sub

    Private Sub TextBox17_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox17.MouseLeave
        RichTextBox1.Text = ""
    End Sub

    Private Sub TextBox17_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox17.MouseMove
        Dim Messaggio_17 As String = "Circonferenza ruota in mm"
        RichTextBox1.Text = Messaggio_17
    End Sub

    Private Sub TextBox17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox17.TextChanged

    End Sub

    Private Sub TextBox18_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox18.MouseLeave
        RichTextBox1.Text = ""
    End Sub

    Private Sub TextBox18_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox18.MouseMove
        Dim Messaggio_18 As String = "Un rollout elevato comporta minore accellerazione ma una maggiore velocità di punta, un valore troppo elevato genera il surriscaldamento del motore"
        RichTextBox1.Text = Messaggio_18
    End Sub

    Private Sub TextBox18_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox18.TextChanged

    End Sub

    Private Sub TextBox21_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox21.MouseLeave
        RichTextBox1.Text = ""
    End Sub

    Private Sub TextBox21_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox21.MouseMove
        Dim messaggio_21 As String = "Modulo Metrico"
        RichTextBox1.Text = messaggio_21
    End Sub

    Private Sub TextBox21_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox21.TextChanged

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Both outputs are emptied first. A mode that fills only one of them leaves the other
        ' blank, and the color checks below never see a result from a previous mode.
        TextBox21.Text = ""
        TextBox24.Text = ""
        Dim N_denti As Double
        Dim Diam_Ester_p As Double
        Dim Diam_Ester_m As Double
        'Modulo Metrico
        Dim Modulo_m As Double
        'Modulo Pollici
        Dim Modulo_p As Double
        ' The mode is matched on the exact combo text. Any other text runs no branch and leaves
        ' both outputs empty.
        If ComboBox7.Text = "Metrico" Then
            Diam_Ester_m = TextBox20.Text
            N_denti = TextBox19.Text
            ' Metric module = outside diameter / (teeth + 2). For 41,6 mm and 102 teeth: 41,6 /
            ' 104 = 0,4.
            Modulo_m = Diam_Ester_m / (N_denti + 2)
            TextBox21.Text = Modulo_m
        End If
        If ComboBox7.Text = "Pollici" Then
            Diam_Ester_m = TextBox20.Text
            N_denti = TextBox19.Text
            ' In this mode the diameter is used as entered, in inches according to the hover text.
            ' Pitch = (teeth + 2) / outside diameter, so 46 teeth on 1 inch gives 48.
            Modulo_p = (N_denti + 2) / Diam_Ester_m
            TextBox24.Text = Modulo_p
        End If
        If ComboBox7.Text = "Determina" Then
            Diam_Ester_m = TextBox20.Text
            ' Converts millimetres to inches: 41,6 / 25,4 ≈ 1,638. This mode uses the inch value
            ' only for the pitch.
            Diam_Ester_p = Diam_Ester_m / 25.4

            N_denti = TextBox19.Text
            ' Determina fills both outputs from one millimetre diameter: the metric module as in
            ' Metrico, and the diametral pitch from the inch diameter.
            Modulo_m = Diam_Ester_m / (N_denti + 2)
            ' With the same 41,6 mm and 102 teeth, 104 / 1,638 is about 63,5.
            Modulo_p = (N_denti + 2) / Diam_Ester_p
            TextBox21.Text = Modulo_m
            TextBox24.Text = Modulo_p

        End If
        ' Colors are reset before the checks, so a green left from an earlier result does not
        ' persist.
        TextBox21.BackColor = System.Drawing.Color.Empty
        TextBox24.BackColor = System.Drawing.Color.Empty
        ' Green marks a standard module, but only on an exact text match with the
        ' culture-formatted result. So 0,4 turns green while a value such as 0,40001 does not.
        If TextBox21.Text = "0,4" Then
            TextBox21.BackColor = System.Drawing.Color.LawnGreen

        End If
        If TextBox21.Text = "0,6" Then
            TextBox21.BackColor = System.Drawing.Color.LawnGreen

        End If
        If TextBox21.Text = "0,8" Then
            TextBox21.BackColor = System.Drawing.Color.LawnGreen

        End If
        ' The pitch checks work the same way on TextBox24 for 32, 48 and 64. The Determina
        ' example's 63,5 therefore stays uncolored.
        If TextBox24.Text = "32" Then
            TextBox24.BackColor = System.Drawing.Color.LawnGreen

        End If
        If TextBox24.Text = "48" Then
            TextBox24.BackColor = System.Drawing.Color.LawnGreen

        End If
        If TextBox24.Text = "64" Then
            TextBox24.BackColor = System.Drawing.Color.LawnGreen

        End If
    End Sub

    Private Sub Button8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' TextBox23 is filled by a ComboBox6 preset or typed by hand. Its comma text is converted
        ' with the current culture.
        Dim Modulo_m As Double = TextBox23.Text
        ' The ideal mesh distance is taken as a quarter of the module: 0,40 gives 0,1 and 1 gives
        ' 0,25.
        Dim Tolleranza As Double = Modulo_m / 4
        TextBox22.Text = Tolleranza
    End Sub

    Private Sub ComboBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox6.MouseLeave
        RichTextBox1.Text = ""
    End Sub

    Private Sub ComboBox6_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ComboBox6.MouseMove
        Dim mst_21 As String = "Moduli standard"
        RichTextBox1.Text = mst_21
    End Sub

    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged
        ' Maps each preset to its module in millimetres, written as comma-decimal text. Each P
        ' entry is 25,4 divided by its pitch, given to about four decimals; for example 25,4 / 32
        ' = 0,79375. An entry that matches no line leaves TextBox23 unchanged.
        If ComboBox6.Text = "Mod. 0.40" Then TextBox23.Text = "0,40"
        If ComboBox6.Text = "Mod. 0.60" Then TextBox23.Text = "0,60"
        If ComboBox6.Text = "Mod. 0.80" Then TextBox23.Text = "0,80"
        If ComboBox6.Text = "Mod. 1" Then TextBox23.Text = "1"
        If ComboBox6.Text = "Mod. P32" Then TextBox23.Text = "0,7937"
        If ComboBox6.Text = "Mod. P48" Then TextBox23.Text = "0,5292"
        If ComboBox6.Text = "Mod. P64" Then TextBox23.Text = "0,3968"

    End Sub

    Private Sub ComboBox7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox7.SelectedIndexChanged
        ' Changing the mode blanks only the metric output and its color. TextBox24 keeps its last
        ' value until Button7 runs again.
        TextBox21.Text = ""
        TextBox21.BackColor = System.Drawing.Color.Empty
    End Sub

    ''' <summary>
    ''' Admits a decimal diameter. Button7 reads it as millimetres or inches depending on the
    ''' selected mode.
    ''' </summary>
    Private Sub TextBox20_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox20.KeyPress
        Dim Keyasci As Short = Asc(e.KeyChar)
        If Keyasci < 48 And Keyasci <> 24 And Keyasci <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then Keyasci = 0
        If Keyasci > 57 Then Keyasci = 0
        If e.KeyChar = "." Then Keyasci = 44
        If TextBox20.TextLength = 0 And Keyasci = 44 Then Keyasci = 0
        If Keyasci = 44 And TextBox20.Text.IndexOf(",") > 0 Then Keyasci = 0
        e.KeyChar = Chr(Keyasci)
    End Sub

    Private Sub TextBox20_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox20.MouseLeave
        RichTextBox1.Text = ""
    End Sub

    Private Sub TextBox20_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox20.MouseMove
        Dim Mess_31 As String = "Diametro esterno espresso in millimetri per le modalità Metrica e Determina la restante in Pollici"
        RichTextBox1.Text = Mess_31
    End Sub

    Private Sub TextBox20_Move(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox20.Move


    End Sub

    Private Sub TextBox20_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox20.TextChanged

    End Sub

    Private Sub TextBox19_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox19.KeyPress
        Dim Keyasci As Short = Asc(e.KeyChar)
        ' Unlike the other filters, this one does not exempt the period and the comma, so only
        ' digits, backspace and code 24 get through. The tooth count is therefore always typed as
        ' a whole number.
        If Keyasci < 48 And Keyasci <> 24 And Keyasci <> 8 Then Keyasci = 0
        If Keyasci > 57 Then Keyasci = 0
        If TextBox19.TextLength = 0 And Keyasci = 44 Then Keyasci = 0
        If Keyasci = 44 And TextBox19.Text.IndexOf(",") > 0 Then Keyasci = 0
        e.KeyChar = Chr(Keyasci)
    End Sub

    Private Sub TextBox19_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox19.MouseLeave
        RichTextBox1.Text = ""
    End Sub

    Private Sub TextBox19_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox19.MouseMove
        Dim Messaggio_19 As String = "Denti della corona o del pignone "
        RichTextBox1.Text = Messaggio_19
    End Sub

    Private Sub TextBox19_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox19.TextChanged

    End Sub

    ''' <summary>
    ''' Typing here lets Button8 work with a module outside the presets. The next ComboBox6
    ''' selection overwrites the typed value.
    ''' </summary>
    Private Sub TextBox23_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox23.KeyPress
        Dim Keyasci As Short = Asc(e.KeyChar)
        If Keyasci < 48 And Keyasci <> 24 And Keyasci <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then Keyasci = 0
        If Keyasci > 57 Then Keyasci = 0
        If e.KeyChar = "." Then Keyasci = 44
        If TextBox23.TextLength = 0 And Keyasci = 44 Then Keyasci = 0
        If Keyasci = 44 And TextBox23.Text.IndexOf(",") > 0 Then Keyasci = 0
        e.KeyChar = Chr(Keyasci)
    End Sub

    Private Sub TextBox23_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox23.MouseLeave
        RichTextBox1.Text = ""
    End Sub

    Private Sub TextBox23_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox23.MouseMove
        Dim mess_23 As String = "Modulo espresso sempre in millimetri, questo campo può essere editato con dei valori di modulo fuori standard"
        RichTextBox1.Text = mess_23
    End Sub

    Private Sub TextBox23_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox23.TextChanged

    End Sub

    Private Sub TextBox24_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox24.MouseLeave
        RichTextBox1.Text = ""
    End Sub

    Private Sub TextBox24_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox24.MouseMove
        Dim Mess_d As String = "Modulo Pollici"
        RichTextBox1.Text = Mess_d
    End Sub

    Private Sub TextBox24_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TextBox21.BackColor = System.Drawing.Color.Empty
        TextBox24.BackColor = System.Drawing.Color.Empty
        If TextBox24.Text = 64 Then TextBox24.BackColor = System.Drawing.Color.LawnGreen
        If TextBox24.Text = 32 Then TextBox24.BackColor = System.Drawing.Color.LawnGreen
        If TextBox24.Text = 48 Then TextBox24.BackColor = System.Drawing.Color.LawnGreen
    End Sub

    Private Sub Button7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.MouseLeave
        RichTextBox1.Text = ""
    End Sub

    Private Sub Button7_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button7.MouseMove
        Dim Mess_e As String = "Calcolo del Modulo della corona o del pignone"
        RichTextBox1.Text = Mess_e
    End Sub

    Private Sub TextBox24_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox24.TextChanged

    End Sub

    Private Sub Button8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button8.MouseLeave
        RichTextBox1.Text = ""
    End Sub

    Private Sub Button8_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button8.MouseMove
        Dim Mess_f As String = "Calcolo della distanza ideale accoppiamento (pignone/corona)"
        RichTextBox1.Text = Mess_f
    End Sub

    Private Sub TextBox22_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox22.MouseLeave
        RichTextBox1.Text = ""
    End Sub

    Private Sub TextBox22_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox22.MouseMove
        Dim Mess_g As String = "Distanza ideale accoppiamento (pignone/corona)"
        RichTextBox1.Text = Mess_g
    End Sub

    Private Sub TextBox22_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox22.TextChanged

    End Sub

    Private Sub Label26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label26.Click

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Dim Modulo As Double
        Dim diam_est As Double = TextBox25.Text
        Dim diam_pollici As Double
        ' Used only by the P entries: the diameter in inches. With 41,6 this is 1,638, and
        ' 32 × 1,638 − 2 is about 50,4.
        diam_pollici = diam_est / 25.4

        ' Exactly one branch matches a given preset text; when none matches, TextBox26 keeps its
        ' current content. Metric presets use teeth = outside diameter / module − 2, the inverse
        ' of Button7's module formula: 41,6 / 0,40 − 2 = 102. The module string is converted to
        ' Double with the current culture.
        If ComboBox8.Text = "Mod. 0.40" Then
            Modulo = "0,40"
            TextBox26.Text = diam_est / Modulo - 2
        End If
        If ComboBox8.Text = "Mod. 0.60" Then
            Modulo = "0,60"
            TextBox26.Text = diam_est / Modulo - 2
        End If
        If ComboBox8.Text = "Mod. 0.80" Then
            Modulo = "0,80"
            TextBox26.Text = diam_est / Modulo - 2
        End If
        If ComboBox8.Text = "Mod. 1" Then
            Modulo = "1"
            TextBox26.Text = diam_est / Modulo - 2
        End If
        ' The pitch presets work from the inch diameter: teeth = pitch × inches − 2. This is the
        ' inverse of Button7's pitch formula.
        If ComboBox8.Text = "Mod. P32" Then
            Modulo = "0,7937"
            TextBox26.Text = 32 * diam_pollici - 2
        End If
        If ComboBox8.Text = "Mod. P48" Then
            Modulo = "0,5292"
            TextBox26.Text = 48 * diam_pollici - 2
        End If
        If ComboBox8.Text = "Mod. P64" Then
            Modulo = "0,3968"
            TextBox26.Text = 64 * diam_pollici - 2
        End If
    End Sub

    Private Sub ComboBox8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox8.SelectedIndexChanged

    End Sub

    Private Sub Button9_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button9.MouseLeave
        RichTextBox1.Text = ""
    End Sub

    Private Sub Button9_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button9.MouseMove
        Dim Mess As String = "Determina i denti partendo dal modulo conosciuto e dal diametro del pignone/corona"
        RichTextBox1.Text = Mess
    End Sub

    Private Sub TextBox25_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox25.MouseLeave
        RichTextBox1.Text = ""
    End Sub

    Private Sub TextBox25_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox25.MouseMove
        Dim Mess As String = "Diametro esterno espresso in millimetri"
        RichTextBox1.Text = Mess
    End Sub

    Private Sub TextBox25_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox25.TextChanged

    End Sub

    Private Sub TextBox26_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox26.MouseLeave
        RichTextBox1.Text = ""
    End Sub

    Private Sub TextBox26_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox26.MouseMove
        Dim Mess As String = "Numero di denti presenti nell' ingranaggio, questo valore può avere un risultato con virgola, questo deriva dalla misurazione del diametro che difficilmente sarà perfetta"
        RichTextBox1.Text = Mess
    End Sub

    Private Sub TextBox26_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox26.TextChanged

    End Sub

    Private Sub ComboBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox7.TextChanged

    End Sub

    Private Sub ComboBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox8.TextChanged
        ' Blanks the tooth result whenever the preset text changes. A count computed for another
        ' preset never stays beside the new selection.
        TextBox26.Text = ""
    End Sub

    Private Sub ComboBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.TextChanged

    End Sub

    Private Sub Button8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.TextChanged

    End Sub

End Class
