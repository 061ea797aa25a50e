Imports System.Drawing
Imports System.Reflection
Imports System.Windows.Forms
Imports WindowsApplication14
Imports Xunit

' Drives Form1 as the program does: shown so that Form1_Load runs, buttons pressed with
' PerformClick, and key and mouse events raised through the controls' protected On... methods so
' that Form1's own Handles clauses run. Runs under it-IT (LANG=it_IT.UTF-8), as the README says.
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly f As New Form1()

    ''' <summary>
    ''' xUnit builds a new instance of this class for every fact and calls Dispose after it, so each
    ''' test starts from the form's load-time defaults and no typed text or colour carries over to
    ''' the next test.
    ''' </summary>
    Public Sub New()
        f.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        f.Dispose()
    End Sub

    ''' <summary>
    ''' Looks up the protected instance method by its exact name on Control and invokes it on c, so
    ''' the control raises its event and Form1's handlers run. A misspelled name makes GetMethod
    ''' return Nothing, and the Invoke call then fails.
    ''' </summary>
    Private Shared Sub Raise(c As Control, name As String, e As EventArgs)
        GetType(Control).GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, New Object() {e})
    End Sub

    ''' <summary>
    ''' Returns KeyChar as it is after the handlers ran. The assertions treat an unchanged char as
    ''' accepted, ChrW(0) as refused, and another char as rewritten.
    ''' </summary>
    Private Shared Function Key(box As TextBox, c As Char) As Char
        Dim e As New KeyPressEventArgs(c)
        Raise(box, "OnKeyPress", e)
        Return e.KeyChar
    End Function

    <Fact>
    Public Sub StartShowsTheDefaults()
        ' These are the values Form1_Load leaves in the boxes, and the other tests compute from
        ' them unless they overwrite a box first.
        Assert.Equal("10000", f.TextBox9.Text)
        Assert.Equal("1", f.TextBox10.Text)
        Assert.Equal("8,45", f.ComboBox5.Text)
    End Sub

    <Fact>
    Public Sub FinalRatioFeedsTheSpeedRatioAndEmptiesTheSpeedResults()
        ' Button4 runs first so the three speed results are filled; the final empty concatenation
        ' then shows that Button1 itself cleared them.
        f.Button4.PerformClick()
        f.Button1.PerformClick()
        ' Under it-IT the Double is written with a comma and 15 significant digits, so the
        ' expected strings are exact.
        Assert.Equal("8,33333333333333", f.TextBox2.Text)
        Assert.Equal("8,33333333333333", f.TextBox10.Text)
        Assert.Equal("", f.TextBox8.Text & f.TextBox17.Text & f.TextBox18.Text)
    End Sub

    <Fact>
    Public Sub DifferentialRatioAndEmptyingItsKnownFinalRatio()
        f.Button2.PerformClick()
        Assert.Equal("0,12", f.TextBox4.Text)
        ' Assigning Text raises TextChanged, and that handler is what empties TextBox10.
        f.TextBox3.Text = ""
        Assert.Equal("", f.TextBox10.Text)
    End Sub

    <Fact>
    Public Sub MaximumRpmFeedsTheSpeedRpmAndEmptiesTheSpeedResults()
        f.Button4.PerformClick()
        f.Button3.PerformClick()
        Assert.Equal("8450", f.TextBox6.Text)
        Assert.Equal("8450", f.TextBox9.Text)
        Assert.Equal("", f.TextBox8.Text & f.TextBox17.Text & f.TextBox18.Text)
    End Sub

    <Fact>
    Public Sub SpeedAndRollout()
        ' Overwrites the default ratio of 1 so the results reflect the new input.
        f.TextBox10.Text = "2"
        f.Button4.PerformClick()
        Assert.Equal("188,4", f.TextBox17.Text)
        Assert.Equal("56,52", f.TextBox8.Text)
        Assert.Equal("94,2", f.TextBox18.Text)
    End Sub

    <Fact>
    Public Sub MetricModuleOfAStandardSizeTurnsGreen()
        f.Button7.PerformClick()
        Assert.Equal("0,4", f.TextBox21.Text)
        Assert.Equal(Color.LawnGreen, f.TextBox21.BackColor)
        Assert.Equal("", f.TextBox24.Text)
    End Sub

    <Fact>
    Public Sub InchModuleOfAStandardPitchTurnsGreenAndAnotherStaysPlain()
        ' Mode names are matched as typed text, so they must be spelled exactly as in the combo
        ' list.
        f.ComboBox7.Text = "Pollici"
        f.TextBox20.Text = "1"
        f.TextBox19.Text = "46"
        f.Button7.PerformClick()
        Assert.Equal("48", f.TextBox24.Text)
        Assert.Equal(Color.LawnGreen, f.TextBox24.BackColor)
        ' Second computation on the same form checks that the green colour follows the new result
        ' and does not stay from the first run.
        f.TextBox20.Text = "1,6"
        f.TextBox19.Text = "102"
        f.Button7.PerformClick()
        Assert.Equal("65", f.TextBox24.Text)
        Assert.NotEqual(Color.LawnGreen, f.TextBox24.BackColor)
        Assert.Equal("", f.TextBox21.Text)
    End Sub

    <Fact>
    Public Sub DetermineGivesBothModulesFromMillimetres()
        f.ComboBox7.Text = "Determina"
        f.Button7.PerformClick()
        Assert.Equal("0,4", f.TextBox21.Text)
        ' Only the leading digits are fixed, because the rest of the decimal tail is not asserted.
        Assert.StartsWith("63,5", f.TextBox24.Text)
    End Sub

    <Fact>
    Public Sub ModeChangeEmptiesTheMetricModuleAndAnUnknownModeWritesNothing()
        f.Button7.PerformClick()
        ' Setting SelectedItem raises the selection event, which clears the metric result and its
        ' colour.
        f.ComboBox7.SelectedItem = "Determina"
        Assert.Equal("", f.TextBox21.Text)
        Assert.NotEqual(Color.LawnGreen, f.TextBox21.BackColor)
        ' An unlisted mode matches no branch, so both result boxes stay empty.
        f.ComboBox7.Text = "Altro"
        f.Button7.PerformClick()
        Assert.Equal("", f.TextBox21.Text & f.TextBox24.Text)
    End Sub

    <Fact>
    Public Sub TeethFromAMetricModuleAndModuleChangeEmptiesThem()
        ' Changing the module text empties the teeth box before Button9 recomputes it.
        f.ComboBox8.Text = "Mod. 0.80"
        Assert.Equal("", f.TextBox26.Text)
        f.Button9.PerformClick()
        Assert.Equal("50", f.TextBox26.Text)
    End Sub

    <Fact>
    Public Sub TeethFromAPitchEntry()
        f.ComboBox8.Text = "Mod. P32"
        f.TextBox25.Text = "25,4"
        f.Button9.PerformClick()
        Assert.Equal("30", f.TextBox26.Text)
    End Sub

    <Fact>
    Public Sub MeshTolerance()
        f.Button8.PerformClick()
        Assert.Equal("0,1", f.TextBox22.Text)
    End Sub

    <Fact>
    Public Sub StandardModulePresetsTheToleranceModuleAndOtherTextLeavesIt()
        f.ComboBox6.SelectedItem = "Mod. P32"
        Assert.Equal("0,7937", f.TextBox23.Text)
        ' Text that is not a preset leaves the tolerance module at its previous value.
        f.ComboBox6.Text = "Mod. 2"
        Assert.Equal("0,7937", f.TextBox23.Text)
    End Sub

    <Fact>
    Public Sub WeightToPower()
        f.Button5.PerformClick()
        Assert.StartsWith("4,78", f.TextBox13.Text)
    End Sub

    <Fact>
    Public Sub Acceleration()
        f.Button6.PerformClick()
        Assert.Equal("2,22222222222222", f.TextBox16.Text)
    End Sub

    <Fact>
    Public Sub EveryNumericBoxPassesDigitsAndRefusesLetters()
        ' The same key checks run on every box in the list; TextBox19 is also tested alone for
        ' separators.
        For Each box In New TextBox() {f.TextBox1, f.TextBox3, f.TextBox5, f.TextBox6, f.TextBox7, f.TextBox10,
                                       f.TextBox11, f.TextBox12, f.TextBox14, f.TextBox15, f.TextBox20, f.TextBox23, f.TextBox19}
            Assert.Equal("7"c, Key(box, "7"c))
            ' Backspace and the Ctrl+X control code must pass so editing still works.
            Assert.Equal(ChrW(8), Key(box, ChrW(8)))
            Assert.Equal(ChrW(24), Key(box, ChrW(24)))
            Assert.Equal(ChrW(0), Key(box, "a"c))
            Assert.Equal(ChrW(0), Key(box, " "c))
        Next
    End Sub

    <Fact>
    Public Sub DotBecomesCommaButNotFirstNorTwice()
        ' TextBox1 holds default text, so a dot here is rewritten to a comma.
        Assert.Equal(","c, Key(f.TextBox1, "."c))
        f.TextBox1.Text = ""
        ' On an empty box a separator would come first, so both the comma and the dot are refused.
        Assert.Equal(ChrW(0), Key(f.TextBox1, ","c))
        Assert.Equal(ChrW(0), Key(f.TextBox1, "."c))
        ' A value that already holds a comma refuses a second one.
        f.TextBox1.Text = "1,5"
        Assert.Equal(ChrW(0), Key(f.TextBox1, ","c))
    End Sub

    <Fact>
    Public Sub TeethBoxRefusesSeparators()
        Assert.Equal(ChrW(0), Key(f.TextBox19, ","c))
        Assert.Equal(ChrW(0), Key(f.TextBox19, "."c))
    End Sub

    <Fact>
    Public Sub HoverShowsHelpAndLeaveEmptiesIt()
        ' No button, zero clicks, position (1,1), no wheel delta: just enough to raise MouseMove.
        Dim moved As New MouseEventArgs(MouseButtons.None, 0, 1, 1, 0)
        Raise(f.TextBox24, "OnMouseMove", moved)
        Assert.Equal("Modulo Pollici", f.RichTextBox1.Text)
        ' Leaving the control clears the help box, so every hovered control needs its own leave
        ' handler.
        Raise(f.TextBox24, "OnMouseLeave", EventArgs.Empty)
        Assert.Equal("", f.RichTextBox1.Text)
        Raise(f.Button8, "OnMouseMove", moved)
        Assert.Equal("Calcolo della distanza ideale accoppiamento (pignone/corona)", f.RichTextBox1.Text)
        Raise(f.Button8, "OnMouseLeave", EventArgs.Empty)
        Assert.Equal("", f.RichTextBox1.Text)
    End Sub
End Class
