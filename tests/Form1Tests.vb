''' <summary>
''' Drives Form1 as a user does. A Timer answers the dialogs that a click opens: a file dialog
''' takes the file name set before the click, and a message box is noted and closed.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new test-class instance for each test, so every test starts from a fresh
    ''' Form1.
    ''' </summary>
    Private ReadOnly Form As New BELBENOR.Form1()
    ''' <summary>
    ''' Texts of the message boxes that Answer_Tick closed, in the order they appeared.
    ''' </summary>
    Private ReadOnly Messages As New List(Of String)
    ''' <summary>
    ''' A Windows Forms timer ticks on the UI thread, so it still fires inside the message loop of a
    ''' modal dialog while the click is blocked.
    ''' </summary>
    Private WithEvents Answer As New Timer() With {.Interval = 100}

    Public Sub New()
        ' Shown so controls can take focus; the slope test needs Leave, which fires only when
        ' focus really moves.
        Form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies the list first, because disposing a form removes it from OpenForms during
        ' the loop.
        For Each Open In Application.OpenForms.Cast(Of Form)().ToList()
            Open.Dispose()
        Next
    End Sub

    Private Sub Answer_Tick(sender As Object, e As EventArgs) Handles Answer.Tick
        For Each Dialog In Application.OpenForms.Cast(Of Form)().Where(Function(o) o.Modal).ToList()
            ' A modal form with a non-public msgbox_text field is taken as a message box; any
            ' other modal form is accepted through its AcceptButton, so its file name must be set
            ' before the click.
            Dim Text = Dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            If Text IsNot Nothing Then
                Messages.Add(Text.GetValue(Dialog))
                Dialog.Close()
            Else
                Dialog.AcceptButton.PerformClick()
            End If
        Next
    End Sub

    Private Sub Click(Button As Button)
        ' Started before PerformClick and stopped after it returns, because the click blocks until
        ' the dialog closes; stopping keeps later ticks from closing forms the test opens itself.
        Answer.Start()
        Button.PerformClick()
        Answer.Stop()
    End Sub

    Private Function DataFile(ParamArray Lines() As String) As String
        Dim Path As String = IO.Path.GetTempFileName()
        IO.File.WriteAllLines(Path, Lines)
        Return Path
    End Function

    ''' <summary>Station 1, K 0.2, LS 1.5, bare soil (C 1), P 0.15, 10 ha and a correction factor of 0.5.</summary>
    Private Sub Inputs()
        Form.ComboBox1.SelectedIndex = 1
        Form.TextBox6.Text = "0.2"
        Form.TextBox28.Text = "1.5"
        Form.ComboBox8.SelectedIndex = 1
        Form.ComboBox7.SelectedIndex = 0
        Form.ComboBox11.SelectedIndex = 2
        Form.TextBox29.Text = "10"
        Form.TextBox30.Text = "0.5"
    End Sub

    Private Function Row(List As ListView, Index As Integer) As String()
        Return List.Items(Index).SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text).ToArray()
    End Function

    ''' <summary>R, then A = R x 0.045 (ton/ha), A x 10 ha (ton) and SY = A(ton) x 0.5 of a ListView3 row.</summary>
    Private Sub AssertResults(Index As Integer, R As Double)
        Dim Cells() As String = Row(Form.ListView3, Index)
        Assert.Equal(13, Cells.Length)
        Assert.Equal(R, CDbl(Cells(3)), 4)
        ' 0.2 x 1.5 x 1 x 0.15 = 0.045, so 0.45 over 10 ha and 0.225 after the 0.5 factor.
        Assert.Equal(R * 0.045, CDbl(Cells(8)), 3)
        Assert.Equal(R * 0.45, CDbl(Cells(10)), 3)
        Assert.Equal(R * 0.225, CDbl(Cells(12)), 3)
        Assert.Equal({"1", "INPUTED", "0.2", "1.5", "INPUTED", "0.15", "0.5", "10"}, Row(Form.ListView4, 0))
    End Sub

    <Fact>
    Public Sub StartMakesForm1TheMainForm()
        Dim MainForm As Form = Nothing
        Dim Close As New Timer() With {.Interval = 100}
        AddHandler Close.Tick, Sub()
                                   Close.Stop()
                                   ' Stop first so only one form is closed; Last passes over the
                                   ' fixture's own Form1, opened earlier.
                                   MainForm = Application.OpenForms.Cast(Of Form)().Last()
                                   MainForm.Close()
                               End Sub
        Close.Start()
        Call New BELBENOR.My.MyApplication().Run(New String() {})
        Assert.IsType(Of BELBENOR.Form1)(MainForm)
    End Sub

    <Fact>
    Public Sub Button4OpensTheKFactorCodes()
        ' Called without the Click helper, so the form it opens must not be modal, or this line
        ' would block.
        Form.Button4.PerformClick()
        Assert.Contains(Application.OpenForms.Cast(Of Form)(), Function(o) TypeOf o Is BELBENOR.Form2 AndAlso o.Visible AndAlso o.Text = "K factor codes")
    End Sub

    <Fact>
    Public Sub LsResultsFollowSlopeAndLength()
        ' Degrees are needed too, since the TextBox13 exponent is chosen from them; 10 gives 0.5.
        Form.TextBox20.Text = "10"
        Form.TextBox21.Text = "0.1745"
        ' Setting the length last recomputes all five results with slope and length in place; at
        ' 22.13 the length term of the first four is 1.
        Form.TextBox4.Text = "22.13"
        ' TextBox13 divides by 22 and uses slightly different coefficients, hence 2.8366 beside
        ' 2.818.
        Assert.Equal({"2.818", "2.4167", "1.3029", "2.2229", "2.8366"},
                     {Form.TextBox22.Text, Form.TextBox23.Text, Form.TextBox24.Text, Form.TextBox25.Text, Form.TextBox13.Text})
        ' Needs RadioButton6 checked when the form opens.
        Assert.Equal("2.818", Form.TextBox28.Text)
        ' RadioButton12's own handler is empty; the copy comes from RadioButton6's CheckedChanged,
        ' raised as it is unchecked.
        Form.RadioButton12.Checked = True
        Assert.Equal("2.8366", Form.TextBox28.Text)
    End Sub

    <Fact>
    Public Sub EmptiedSlopeOrLengthBoxRaisesNothing()
        Form.TextBox21.Text = "0.1745"
        Form.TextBox4.Text = "22.13"
        Form.TextBox21.Text = ""
        Form.TextBox21.Text = "0.1745"
        ' Val reads the empty box as 0, so the first formula raises 0 to a positive power and
        ' gives 0.
        Form.TextBox4.Text = ""
        Assert.Equal("0", Form.TextBox22.Text)
    End Sub

    <Fact>
    Public Sub SlopeUnitsKeptInStepWhenOneIsLeft()
        ' Setting Text raises no Leave; moving focus to TextBox4 does.
        Form.TextBox20.Focus()
        Form.TextBox20.Text = "10"
        Form.TextBox4.Focus()
        ' 10 degrees is 0.1745 rad, whose tangent gives 17.63 percent.
        Assert.Equal({"0.1745", "17.63", "17.63"}, {Form.TextBox21.Text, Form.TextBox3.Text, Form.TextBox5.Text})
        Form.TextBox3.Focus()
        Form.TextBox3.Text = "100"
        Form.TextBox4.Focus()
        ' 100 percent gives atan(1) = 0.7854 rad, which rounds back to 45 degrees.
        Assert.Equal({"0.7854", "45"}, {Form.TextBox21.Text, Form.TextBox20.Text})
        ' Boxes are left in this order, so the last Leave is TextBox5's, deriving radians and
        ' degrees from a percent of 0.
        For Each Box In {Form.TextBox20, Form.TextBox21, Form.TextBox3, Form.TextBox5}
            Box.Focus()
            Box.Text = ""
            Form.TextBox4.Focus()
        Next
        Assert.Equal({"0", "0"}, {Form.TextBox21.Text, Form.TextBox20.Text})
    End Sub

    <Fact>
    Public Sub KFromSoilProperties()
        Form.RadioButton5.Checked = True
        Form.TextBox7.Text = "2"
        Form.TextBox8.Text = "2"
        Form.TextBox9.Text = "3"
        Form.TextBox10.Text = "30"
        Form.TextBox11.Text = "20"
        Form.TextBox12.Text = "30"
        Assert.Equal("0.0310", Form.TextBox6.Text)
    End Sub

    <Fact>
    Public Sub KFromTheSoilList()
        Form.RadioButton4.Checked = True
        Form.ComboBox3.SelectedIndex = 4
        Assert.Equal("0.0395", Form.TextBox6.Text)
    End Sub

    <Fact>
    Public Sub CValuesOfTheChosenLandUse()
        Form.ComboBox8.SelectedIndex = 2
        Assert.Equal({"Maize", "Cassava", "Soybean", "Upland rice", "Paddy"}, Form.ComboBox7.Items.Cast(Of String)())
        Form.ComboBox7.SelectedIndex = 2
        ' The crop name is followed by twelve monthly values.
        Assert.Equal({"Crop_Soybean"}.Concat(Enumerable.Repeat("0.399", 12)), Row(Form.ListView5, 0))
        Form.ComboBox8.SelectedIndex = 1
        Assert.Equal(0, Form.ListView5.Items.Count)
    End Sub

    <Fact>
    Public Sub PFromThePracticeListAndTheSlopeTable()
        Form.ComboBox11.SelectedIndex = 2
        ' Relies on RadioButton10 being checked at start, since ComboBox11's handler acts only
        ' when one of the two modes is checked.
        Assert.Equal("0.15", Form.TextBox27.Text)
        Form.RadioButton11.Checked = True
        Form.TextBox5.Text = "10"
        Form.ComboBox10.SelectedIndex = 2
        Assert.Equal("0.3", Form.TextBox27.Text)
        Form.TextBox5.Text = "25"
        Assert.Equal("0.45", Form.TextBox27.Text)
        ' Val reads the blank slope as 0, and the lookup gives 0.3 again.
        Form.TextBox5.Text = ""
        Assert.Equal("0.3", Form.TextBox27.Text)
        Form.ComboBox10.SelectedIndex = 3
        Form.ComboBox11.SelectedIndex = 1
        ' Checking RadioButton11 raises both mode handlers, and both take the table path, so 0.12
        ' comes from column 3 at slope 0, not from the preset list.
        Form.RadioButton10.Checked = True
        Form.RadioButton11.Checked = True
        Assert.Equal("0.12", Form.TextBox27.Text)
    End Sub

    <Fact>
    Public Sub AddHruFromARainfallFile()
        Inputs()
        Form.OpenFileDialog1.FileName = DataFile("Year,Month,Rainfall", "2020,1,10", "2020,2,20")
        ' The timer accepts OpenFileDialog1 with the file set above, and its path is shown in
        ' TextBox1.
        Click(Form.Button1)
        Assert.Equal(Form.OpenFileDialog1.FileName, Form.TextBox1.Text)
        Click(Form.Button3)
        Assert.Empty(Messages)
        ' One row per data line of the file, the header line excluded.
        Assert.Equal(2, Form.ListView3.Items.Count)
        AssertResults(0, 50.628175)
        AssertResults(1, 129.955022)
    End Sub

    <Fact>
    Public Sub AddHruFromAMonthlyRFile()
        Inputs()
        Form.RadioButton2.Checked = True
        Form.OpenFileDialog2.FileName = DataFile("Year,Month,Rainfall,Rain days,R", "2020,3,12,6,100")
        Click(Form.Button2)
        Click(Form.Button3)
        ' The R column of 100 is used as R directly: A 4.5 ton/ha, 45 ton and SY 22.5.
        Assert.Equal({"2020", "3", "12", "6", "100"}, Row(Form.ListView2, 0))
        AssertResults(0, 100)
    End Sub

    <Fact>
    Public Sub AddHruFromAStationsMonthlyR()
        Inputs()
        Form.RadioButton3.Checked = True
        Click(Form.Button3)
        Assert.Equal(12, Form.ListView3.Items.Count)
        ' The station path adds one row per month, with the year shown as --.
        Assert.Equal({"1", "--", "12"}, Row(Form.ListView3, 11).Take(3))
        ' Month 12 has R 240: A 10.8 ton/ha, 108 ton and SY 54.
        AssertResults(11, 240)
    End Sub

    <Fact>
    Public Sub AddHruWithNoStationSelectedAddsNoRow()
        Inputs()
        Form.RadioButton3.Checked = True
        Form.ComboBox1.SelectedIndex = 0
        Form.TextBox28.Text = ""
        Form.TextBox29.Text = ""
        Click(Form.Button3)
        ' All three missing inputs are reported, in this order, rather than only the first.
        Assert.Equal({"select station", "Add LS factor", "Add HRU area"}, Messages)
        Assert.Equal(0, Form.ListView3.Items.Count)
        Assert.Equal(0, Form.ListView4.Items.Count)
    End Sub

    <Fact>
    Public Sub RemoveHruRenumbersTheHrusLeft()
        Inputs()
        Form.RadioButton3.Checked = True
        For i = 1 To 3
            Click(Form.Button3)
        Next
        Form.ListView4.Items(1).Selected = True
        ' Removing HRU 2 of 3 leaves 24 of 36 rows, and the last HRU's rows drop from 3 to 2.
        Click(Form.Button6)
        Assert.Equal({"1", "2"}, Form.ListView4.Items.Cast(Of ListViewItem)().Select(Function(o) o.Text))
        Assert.Equal(24, Form.ListView3.Items.Count)
        Assert.Equal("2", Form.ListView3.Items(23).Text)
        ' The counter is the HRU count plus one.
        Assert.Equal(3, Form.NumericUpDown1.Value)
    End Sub

    <Fact>
    Public Sub ExportWritesTheDetailLinesAndTheSummary()
        Inputs()
        Form.RadioButton3.Checked = True
        Click(Form.Button3)
        Click(Form.Button3)
        Form.SaveFileDialog1.FileName = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".csv")
        Click(Form.Button5)
        Dim Lines() As String = IO.File.ReadAllLines(Form.SaveFileDialog1.FileName)
        ' Header, 24 detail lines for two HRUs of twelve months, a blank line, the summary header
        ' and twelve summary lines.
        Assert.Equal(1 + 24 + 1 + 1 + 12, Lines.Length)
        ' R 250 in month 1 gives 250 x 0.045 = 11.25 ton/ha, 112.5 ton over 10 ha and SY 56.25.
        Assert.Equal("1,--,1,250,0.2,1.5,1,0.15,11.25,10,112.5,0.5,56.25", Lines(1))
        Assert.Equal("Year,Month,A(ton),SY(ton)", Lines(26))
        ' Both HRUs share year -- and month 1, so their rows add: 2 x 112.5 = 225 and 2 x 56.25 =
        ' 112.5.
        Assert.Equal("--,1,225,112.5", Lines(27))
        Assert.Equal({"Export completed"}, Messages)
    End Sub
End Class
