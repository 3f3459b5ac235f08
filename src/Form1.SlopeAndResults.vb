' Keeps one slope in step across four boxes (degrees in TextBox20, radians in TextBox21, percent
' in TextBox3 and its copy TextBox5). From the radians and the length in TextBox4 it computes five
' factor variants into TextBox22 to TextBox25 and TextBox13, and copies the one picked by
' RadioButton6 to RadioButton9 or RadioButton12 into TextBox28. Leave handlers do the unit
' conversions: writing TextBox21 fires the factor recalculation and writing TextBox5 fires the
' TextBox27 lookup, so one edit cascades through both. TextBox27 comes from a DataGridView1 row
' chosen by slope percent, or from ComboBox12 at ComboBox11's index. Button5 writes the ListView3
' rows plus per-year-month totals to a text file, and Button6 deletes an HRU and renumbers the
' rest.
Option Strict Off

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Converts degrees to radians rounded to 4 places, then takes the percent as tan of that
    ''' rounded value times 100. For example, 10 gives 0.1745, and tan(0.1745)*100 = 17.63.
    ''' </summary>
    Private Sub TextBox20_TextLeave(sender As Object, e As EventArgs) Handles TextBox20.Leave
        TextBox21.Text = Math.Round(Val(TextBox20.Text) * Math.PI / 180, 4)
        ' CDbl reads back the text just written, so the percent comes from the 4-place radians,
        ' not the exact degree value.
        TextBox3.Text = Math.Round(Math.Tan(CDbl(TextBox21.Text)) * 100, 2)
        TextBox5.Text = Val(TextBox3.Text)
    End Sub

    ''' <summary>
    ''' Converts radians to degrees and to percent at 2 places each. By the time this runs,
    ''' TextBox21's own TextChanged has already recalculated on each keystroke, while TextBox20
    ''' still held the old degrees.
    ''' </summary>
    Private Sub TextBox21_TextLeave(sender As Object, e As EventArgs) Handles TextBox21.Leave
        TextBox20.Text = Math.Round(Val(TextBox21.Text) / Math.PI * 180, 2)
        TextBox3.Text = Math.Round(Math.Tan(Val(TextBox21.Text)) * 100, 2)
        TextBox5.Text = Val(TextBox3.Text)
    End Sub

    ''' <summary>
    ''' Goes from percent back to radians through atan(percent/100), then to degrees from the
    ''' rounded radians. For example, 17.63 gives atan(0.1763) = 0.1745 and then 10.0 degrees.
    ''' </summary>
    Private Sub TextBox3_TextLeave(sender As Object, e As EventArgs) Handles TextBox3.Leave
        TextBox5.Text = Val(TextBox3.Text)
        ' TextBox21 is written before TextBox20, so the recalculation it fires reads the degree
        ' box as it stood before this edit.
        TextBox21.Text = Math.Round(Math.Atan(Val(TextBox3.Text) / 100), 4)
        TextBox20.Text = Math.Round(CDbl(TextBox21.Text) / Math.PI * 180, 2)

    End Sub
    ''' <summary>
    ''' Copies TextBox5 into TextBox3 as raw text, so both boxes hold the same string before the
    ''' conversion.
    ''' </summary>
    Private Sub TextBox5_TextLeave(sender As Object, e As EventArgs) Handles TextBox5.Leave
        TextBox3.Text = TextBox5.Text
        TextBox21.Text = Math.Round(Math.Atan(Val(TextBox3.Text) / 100), 4)
        TextBox20.Text = Math.Round(CDbl(TextBox21.Text) / Math.PI * 180, 2)

    End Sub

    ''' <summary>
    ''' Recomputes all five factors on every change to the radians box, including each keystroke and
    ''' each write from the Leave handlers. The body matches the TextBox4 handler, so a change to
    ''' one must go to both. Val turns empty or unparsable text into 0. With a length of 0, each
    ''' (length/22.13)^m term is 0 for m &gt; 0 and 1 for m = 0.
    ''' </summary>
    Private Sub TextBox21_TextChanged(sender As Object, e As EventArgs) Handles TextBox21.TextChanged
        Dim m_1 As Double = 0.0
        Dim m_2, m_3 As Double
        ' Tests thresholds from the top. For example, 0.1745 is above 0.05, so m_1 is 0.5. Exactly
        ' 0.05 falls to 0.4, and 0 or a negative value falls to 0.2.
        If 0.05 < Val(TextBox21.Text) Then
            m_1 = 0.5
        ElseIf 0.03 < Val(TextBox21.Text) Then
            m_1 = 0.4
        ElseIf 0.01 < Val(TextBox21.Text) Then
            m_1 = 0.3
        Else
            m_1 = 0.2
        End If
        ' Worked case: a length of 22.13 makes the length term 1. Radians 0.1745 give a sine of
        ' 0.17362, so 65.4*0.030143 + 4.5*0.17362 + 0.0654 = 2.8180.
        TextBox22.Text = Math.Round((Val(TextBox4.Text) / 22.13) ^ m_1 * (65.4 * Math.Sin(Val(TextBox21.Text)) * Math.Sin(Val(TextBox21.Text)) + 4.5 * Math.Sin(Val(TextBox21.Text)) + 0.0654), 4)

        ' For lengths below 4.5, m_2 is 0. That makes m_3 0, so the length term in TextBox23,
        ' TextBox24 and TextBox25 is exactly 1.
        If Val(TextBox4.Text) < 4.5 Then
            m_2 = 0.0
        Else
            m_2 = Math.Sin(Val(TextBox21.Text)) / 0.0896 / (Math.Sin(Val(TextBox21.Text)) ^ 0.8 + 0.56)
        End If

        ' For m_2 of 0 or more, m_3 stays in [0, 1). For example, m_2 = 1 gives 0.5.
        m_3 = m_2 / (1 + m_2)

        If Val(TextBox4.Text) < 4.5 Then
            ' ^ binds tighter than *, so this is 3*(sin^0.8)+0.56. A negative sine raised to 0.8
            ' gives NaN, and so do the other fractional powers of the sine below.
            TextBox23.Text = Math.Round((Val(TextBox4.Text) / 22.13) ^ m_3 * (3 * Math.Sin(Val(TextBox21.Text)) ^ 0.8 + 0.56), 4)
        ElseIf Val(TextBox21.Text) < 0.09 Then
            ' For lengths of 4.5 and over, the steepness term switches at 0.09 radians:
            ' 10.8*sin+0.03 below it, and 16.8*sin-0.5 from it. At 0.1745, the second gives
            ' 16.8*0.17362-0.5 = 2.417.
            TextBox23.Text = Math.Round((Val(TextBox4.Text) / 22.13) ^ m_3 * (10.8 * Math.Sin(Val(TextBox21.Text)) + 0.03), 4)
        Else
            TextBox23.Text = Math.Round((Val(TextBox4.Text) / 22.13) ^ m_3 * (16.8 * Math.Sin(Val(TextBox21.Text)) - 0.5), 4)
        End If
        Dim m_4 As Double
        ' A fixed exponent on the sine ratio, shared by TextBox24 and TextBox25.
        m_4 = 0.4
        TextBox24.Text = Math.Round((Val(TextBox4.Text) / 22.13) ^ m_3 * (Math.Sin(Val(TextBox21.Text)) / 0.0896) ^ m_4, 4)
        ' The same product as TextBox24, scaled by (m_3+1). When length is below 4.5, m_3 is 0 and
        ' the two boxes hold the same value.
        TextBox25.Text = Math.Round((m_3 + 1) * (Val(TextBox4.Text) / 22.13) ^ m_3 * (Math.Sin(Val(TextBox21.Text)) / 0.0896) ^ m_4, 4)

        Dim m_5 As Double = 0.0
        ' Unlike m_1, this exponent is chosen from the degree value in TextBox20; the sine below
        ' takes the radians, as the other equations do.
        If Val(TextBox20.Text) < 0.57 Then
            m_5 = 0.2
        ElseIf Val(TextBox20.Text) < 1.72 Then
            m_5 = 0.3
        ElseIf Val(TextBox20.Text) < 2.86 Then
            m_5 = 0.4
        Else
            m_5 = 0.5
        End If
        ' Divides by 22 and uses its own coefficients, with the exponent from the degree
        ' thresholds above. For example, 10 degrees picks 0.5.
        TextBox13.Text = Math.Round((Val(TextBox4.Text) / 22) ^ m_5 * (65.41 * Math.Sin(Val(TextBox21.Text)) * Math.Sin(Val(TextBox21.Text)) + 4.56 * Math.Sin(Val(TextBox21.Text)) + 0.065), 4)

        ' Copies the picked variant into TextBox28, the same chain the RadioButton handlers run.
        ' If none of the five buttons is checked, TextBox28 keeps its previous text.
        If RadioButton6.Checked Then
            TextBox28.Text = TextBox22.Text
        ElseIf RadioButton7.Checked Then
            TextBox28.Text = TextBox23.Text
        ElseIf RadioButton8.Checked Then
            TextBox28.Text = TextBox24.Text
        ElseIf RadioButton9.Checked Then
            TextBox28.Text = TextBox25.Text
        ElseIf RadioButton12.Checked Then
            TextBox28.Text = TextBox13.Text

        End If

    End Sub

    ''' <summary>
    ''' Runs the same recalculation when the length changes, so the factors follow either input.
    ''' </summary>
    Private Sub TextBox4_TextChanged(sender As Object, e As EventArgs) Handles TextBox4.TextChanged
        Dim m_1 As Double = 0.0
        Dim m_2, m_3 As Double
        If 0.05 < Val(TextBox21.Text) Then
            m_1 = 0.5
        ElseIf 0.03 < Val(TextBox21.Text) Then
            m_1 = 0.4
        ElseIf 0.01 < Val(TextBox21.Text) Then
            m_1 = 0.3
        Else
            m_1 = 0.2
        End If
        TextBox22.Text = Math.Round((Val(TextBox4.Text) / 22.13) ^ m_1 * (65.4 * Math.Sin(Val(TextBox21.Text)) * Math.Sin(Val(TextBox21.Text)) + 4.5 * Math.Sin(Val(TextBox21.Text)) + 0.0654), 4)

        If Val(TextBox4.Text) < 4.5 Then
            m_2 = 0.0
        Else
            m_2 = Math.Sin(Val(TextBox21.Text)) / 0.0896 / (Math.Sin(Val(TextBox21.Text)) ^ 0.8 + 0.56)
        End If

        m_3 = m_2 / (1 + m_2)

        If Val(TextBox4.Text) < 4.5 Then
            TextBox23.Text = Math.Round((Val(TextBox4.Text) / 22.13) ^ m_3 * (3 * Math.Sin(Val(TextBox21.Text)) ^ 0.8 + 0.56), 4)
        ElseIf Val(TextBox21.Text) < 0.09 Then
            TextBox23.Text = Math.Round((Val(TextBox4.Text) / 22.13) ^ m_3 * (10.8 * Math.Sin(Val(TextBox21.Text)) + 0.03), 4)
        Else
            TextBox23.Text = Math.Round((Val(TextBox4.Text) / 22.13) ^ m_3 * (16.8 * Math.Sin(Val(TextBox21.Text)) - 0.5), 4)
        End If
        Dim m_4 As Double
        m_4 = 0.4
        TextBox24.Text = Math.Round((Val(TextBox4.Text) / 22.13) ^ m_3 * (Math.Sin(Val(TextBox21.Text)) / 0.0896) ^ m_4, 4)
        TextBox25.Text = Math.Round((m_3 + 1) * (Val(TextBox4.Text) / 22.13) ^ m_3 * (Math.Sin(Val(TextBox21.Text)) / 0.0896) ^ m_4, 4)

        Dim m_5 As Double = 0.0
        If Val(TextBox20.Text) < 0.57 Then
            m_5 = 0.2
        ElseIf Val(TextBox20.Text) < 1.72 Then
            m_5 = 0.3
        ElseIf Val(TextBox20.Text) < 2.86 Then
            m_5 = 0.4
        Else
            m_5 = 0.5
        End If
        TextBox13.Text = Math.Round((Val(TextBox4.Text) / 22) ^ m_5 * (65.41 * Math.Sin(Val(TextBox21.Text)) * Math.Sin(Val(TextBox21.Text)) + 4.56 * Math.Sin(Val(TextBox21.Text)) + 0.065), 4)

        If RadioButton6.Checked Then
            TextBox28.Text = TextBox22.Text
        ElseIf RadioButton7.Checked Then
            TextBox28.Text = TextBox23.Text
        ElseIf RadioButton8.Checked Then
            TextBox28.Text = TextBox24.Text
        ElseIf RadioButton9.Checked Then
            TextBox28.Text = TextBox25.Text
        ElseIf RadioButton12.Checked Then
            TextBox28.Text = TextBox13.Text
        End If

    End Sub

    ''' <summary>
    ''' Sets TextBox27 from the active source. The same body runs for ComboBox11, TextBox5,
    ''' RadioButton10 and RadioButton11, so all four must stay in step.
    ''' </summary>
    Private Sub ComboBox11_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox11.SelectedIndexChanged
        If RadioButton11.Checked Then 'RadioButton11:User Defined
            If ComboBox10.SelectedIndex > 0 Then
                Dim j As Integer
                ' Starts at the last row and steps up once for each row whose column-0 value
                ' exceeds the slope percent. With ascending values this lands on the last row not
                ' above the slope. For example, values 0, 5, 10, 20 and slope 12 leave Data_Row at
                ' 2. If every value exceeds the slope, Data_Row ends at -1.
                Dim Data_Row As Integer = DataGridView1.RowCount - 1

                ' The count does not depend on visiting order; j only walks the rows from the
                ' bottom.
                For i As Integer = 0 To DataGridView1.RowCount - 1
                    j = DataGridView1.RowCount - 1 - i
                    ' Val reads blank or non-numeric slope text as 0.
                    If Val(DataGridView1(0, j).Value) > Val(TextBox5.Text) Then
                        Data_Row = Data_Row - 1
                    End If
                Next
                ' ComboBox10's index is used directly as the grid column, so its entries line up
                ' with the columns. Index 0 or no selection gives 0 below.
                TextBox27.Text = DataGridView1(ComboBox10.SelectedIndex, Data_Row).Value
            Else
                TextBox27.Text = 0
            End If

        ElseIf RadioButton10.Checked Then
            ' ComboBox12 follows ComboBox11's index, so the two lists pair entry for entry. Index
            ' 0 gives 0 instead of ComboBox12's text.
            ComboBox12.SelectedIndex = ComboBox11.SelectedIndex
            If ComboBox11.SelectedIndex <> 0 Then
                TextBox27.Text = ComboBox12.Text
            Else
                TextBox27.Text = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs whenever the percent copy changes, including the writes from each slope Leave handler,
    ''' so a grid-based TextBox27 follows the slope.
    ''' </summary>
    Private Sub TextBox5_TextChanged(sender As Object, e As EventArgs) Handles TextBox5.TextChanged
        If RadioButton11.Checked Then 'RadioButton11:User Defined
            If ComboBox10.SelectedIndex > 0 Then
                Dim j As Integer
                Dim Data_Row As Integer = DataGridView1.RowCount - 1

                For i As Integer = 0 To DataGridView1.RowCount - 1
                    j = DataGridView1.RowCount - 1 - i
                    If Val(DataGridView1(0, j).Value) > Val(TextBox5.Text) Then
                        Data_Row = Data_Row - 1
                    End If
                Next
                TextBox27.Text = DataGridView1(ComboBox10.SelectedIndex, Data_Row).Value
            Else
                TextBox27.Text = 0
            End If

        ElseIf RadioButton10.Checked Then
            ComboBox12.SelectedIndex = ComboBox11.SelectedIndex
            If ComboBox11.SelectedIndex <> 0 Then
                TextBox27.Text = ComboBox12.Text
            Else
                TextBox27.Text = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each of RadioButton6 to RadioButton9 runs this same chain. It reads every button's current
    ''' state rather than the sender, so the result is the same whether the event comes from the
    ''' button being checked or the one being unchecked.
    ''' </summary>
    Private Sub RadioButton6_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton6.CheckedChanged
        If RadioButton6.Checked Then
            TextBox28.Text = TextBox22.Text
        ElseIf RadioButton7.Checked Then
            TextBox28.Text = TextBox23.Text
        ElseIf RadioButton8.Checked Then
            TextBox28.Text = TextBox24.Text
        ElseIf RadioButton9.Checked Then
            TextBox28.Text = TextBox25.Text
        ElseIf RadioButton12.Checked Then
            TextBox28.Text = TextBox13.Text

        End If
    End Sub

    Private Sub RadioButton7_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton7.CheckedChanged
        If RadioButton6.Checked Then
            TextBox28.Text = TextBox22.Text
        ElseIf RadioButton7.Checked Then
            TextBox28.Text = TextBox23.Text
        ElseIf RadioButton8.Checked Then
            TextBox28.Text = TextBox24.Text
        ElseIf RadioButton9.Checked Then
            TextBox28.Text = TextBox25.Text
        ElseIf RadioButton12.Checked Then
            TextBox28.Text = TextBox13.Text
        End If
    End Sub

    Private Sub RadioButton8_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton8.CheckedChanged
        If RadioButton6.Checked Then
            TextBox28.Text = TextBox22.Text
        ElseIf RadioButton7.Checked Then
            TextBox28.Text = TextBox23.Text
        ElseIf RadioButton8.Checked Then
            TextBox28.Text = TextBox24.Text
        ElseIf RadioButton9.Checked Then
            TextBox28.Text = TextBox25.Text
        ElseIf RadioButton12.Checked Then
            TextBox28.Text = TextBox13.Text
        End If
    End Sub

    Private Sub RadioButton9_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton9.CheckedChanged
        If RadioButton6.Checked Then
            TextBox28.Text = TextBox22.Text
        ElseIf RadioButton7.Checked Then
            TextBox28.Text = TextBox23.Text
        ElseIf RadioButton8.Checked Then
            TextBox28.Text = TextBox24.Text
        ElseIf RadioButton9.Checked Then
            TextBox28.Text = TextBox25.Text
        ElseIf RadioButton12.Checked Then
            TextBox28.Text = TextBox13.Text
        End If
    End Sub


    'Export
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Writes the export in two blocks: first every ListView3 row as-is, then one row per
        ' distinct Year and Month with A(ton) and SY(ton) summed through ListView6. ListView6 is
        ' cleared first, so repeated exports do not accumulate.
        Dim i, j, k As Integer
        Dim OutFilename As String
        ListView6.Items.Clear()

        ' This exit also ensures ListView3.Items(0) exists for the summary seed below.
        If ListView3.Items.Count = 0 Then
            MsgBox("Add HRU")
            Exit Sub
        End If

        SaveFileDialog1.Filter = "BELBENOR result(*.csv*.txt)|*.csv;*txt"
        OutFilename = ""
        ' Cancelling leaves OutFilename empty, which ends the export with nothing written.
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            OutFilename = SaveFileDialog1.FileName
        End If
        If OutFilename = "" Then
            Exit Sub
        End If

        Cursor = Cursors.WaitCursor

        'with HRU,Year,month tables (detailed data)
        My.Computer.FileSystem.WriteAllText(OutFilename,
            "HRU Num.,Year,Month,R_factor,K_factor,LS_factor,C_factor,P_factor,A(ton/ha),HRU_Area(ha),A(ton),Correction_factor,SY(ton)" & vbCrLf, False)

        ' The header write uses append False, so an existing file is replaced; every later write
        ' appends. Each row is the item text plus subitems 1 to the last column, joined by commas
        ' without quoting.
        For i = 0 To ListView3.Items.Count - 1
            My.Computer.FileSystem.WriteAllText(OutFilename, ListView3.Items(i).Text, True)
            For j = 1 To ListView3.Columns.Count - 1
                My.Computer.FileSystem.WriteAllText(OutFilename, "," & ListView3.Items(i).SubItems(j).Text, True)
            Next j
            My.Computer.FileSystem.WriteAllText(OutFilename, vbCrLf, True)
        Next i
        ' A blank line separates the detail block from the summary block.
        My.Computer.FileSystem.WriteAllText(OutFilename, vbCrLf, True)

        'with Year,month tables (summary)
        My.Computer.FileSystem.WriteAllText(OutFilename, "Year,Month,A(ton),SY(ton)" & vbCrLf, True)

        ' Seeds the summary with the first detail row. Subitems 1, 2, 10 and 12 are Year, Month,
        ' A(ton) and SY(ton) in the header's order.
        ListView6.Items.Add(ListView3.Items(0).SubItems(1).Text)
        ListView6.Items(0).SubItems.Add(ListView3.Items(0).SubItems(2).Text)
        ListView6.Items(0).SubItems.Add(ListView3.Items(0).SubItems(10).Text)
        ListView6.Items(0).SubItems.Add(ListView3.Items(0).SubItems(12).Text)

        ' For each later row, k flags whether a summary row with the exact same Year and Month
        ' text already exists. A match adds A and SY; otherwise a new summary row is appended. For
        ' example, two 2001/1 rows with A(ton) 3 and 5 give one row with 8.
        For i = 1 To ListView3.Items.Count - 1
            k = 0
            For j = 0 To ListView6.Items.Count - 1

                If ListView3.Items(i).SubItems(1).Text = ListView6.Items(j).Text Then
                    If ListView3.Items(i).SubItems(2).Text = ListView6.Items(j).SubItems(1).Text Then
                        k = 1
                        ' Val reads both texts as numbers, and the Double sum is stored back as
                        ' text under Option Strict Off.
                        ListView6.Items(j).SubItems(2).Text = Val(ListView6.Items(j).SubItems(2).Text) + Val(ListView3.Items(i).SubItems(10).Text)
                        ListView6.Items(j).SubItems(3).Text = Val(ListView6.Items(j).SubItems(3).Text) + Val(ListView3.Items(i).SubItems(12).Text)

                    End If
                End If
            Next j
            If k = 0 Then
                ListView6.Items.Add(ListView3.Items(i).SubItems(1).Text)
                ListView6.Items(ListView6.Items.Count - 1).SubItems.Add(ListView3.Items(i).SubItems(2).Text)
                ListView6.Items(ListView6.Items.Count - 1).SubItems.Add(ListView3.Items(i).SubItems(10).Text)
                ListView6.Items(ListView6.Items.Count - 1).SubItems.Add(ListView3.Items(i).SubItems(12).Text)
            End If
        Next i

        ' Summary rows come out in the order each Year and Month pair first appears in ListView3.
        For j = 0 To ListView6.Items.Count - 1
            My.Computer.FileSystem.WriteAllText(OutFilename, ListView6.Items(j).Text & ",", True)
            My.Computer.FileSystem.WriteAllText(OutFilename, ListView6.Items(j).SubItems(1).Text & ",", True)
            My.Computer.FileSystem.WriteAllText(OutFilename, ListView6.Items(j).SubItems(2).Text & ",", True)
            My.Computer.FileSystem.WriteAllText(OutFilename, ListView6.Items(j).SubItems(3).Text & vbCrLf, True)
        Next j

        Cursor = Cursors.Default

        MsgBox("Export completed")

    End Sub

    ''' <summary>
    ''' Unchecking RadioButton4 also raises this event, but the Checked test leaves TextBox6
    ''' unchanged then.
    ''' </summary>
    Private Sub RadioButton4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton4.CheckedChanged, ComboBox4.SelectedIndexChanged
        If RadioButton4.Checked = True Then 'User Deffine
            ' Index 0 gives 0; otherwise the selected preset text is taken as the value. Runs when
            ' the button becomes checked and when the soil changes.
            If ComboBox4.SelectedIndex <> 0 Then
                TextBox6.Text = ComboBox4.Text
            Else
                TextBox6.Text = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs the same lookup as the ComboBox11 handler. It fires on both checking and unchecking,
    ''' and the RadioButton11 and RadioButton10 tests pick the source.
    ''' </summary>
    Private Sub RadioButton10_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton10.CheckedChanged
        If RadioButton11.Checked Then 'RadioButton11:User Defined
            If ComboBox10.SelectedIndex > 0 Then
                Dim j As Integer
                Dim Data_Row As Integer = DataGridView1.RowCount - 1

                For i As Integer = 0 To DataGridView1.RowCount - 1
                    j = DataGridView1.RowCount - 1 - i
                    If Val(DataGridView1(0, j).Value) > Val(TextBox5.Text) Then
                        Data_Row = Data_Row - 1
                    End If
                Next
                TextBox27.Text = DataGridView1(ComboBox10.SelectedIndex, Data_Row).Value
            Else
                TextBox27.Text = 0
            End If

        ElseIf RadioButton10.Checked Then
            ComboBox12.SelectedIndex = ComboBox11.SelectedIndex
            If ComboBox11.SelectedIndex <> 0 Then
                TextBox27.Text = ComboBox12.Text
            Else
                TextBox27.Text = 0
            End If
        End If

    End Sub

    ''' <summary>
    ''' Runs the same lookup again, so switching to grid mode refreshes TextBox27 at once.
    ''' </summary>
    Private Sub RadioButton11_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton11.CheckedChanged
        If RadioButton11.Checked Then 'RadioButton11:User Defined
            If ComboBox10.SelectedIndex > 0 Then
                Dim j As Integer
                Dim Data_Row As Integer = DataGridView1.RowCount - 1

                For i As Integer = 0 To DataGridView1.RowCount - 1
                    j = DataGridView1.RowCount - 1 - i
                    If Val(DataGridView1(0, j).Value) > Val(TextBox5.Text) Then
                        Data_Row = Data_Row - 1
                    End If
                Next
                TextBox27.Text = DataGridView1(ComboBox10.SelectedIndex, Data_Row).Value
            Else
                TextBox27.Text = 0
            End If

        ElseIf RadioButton10.Checked Then
            ComboBox12.SelectedIndex = ComboBox11.SelectedIndex
            If ComboBox11.SelectedIndex <> 0 Then
                TextBox27.Text = ComboBox12.Text
            Else
                TextBox27.Text = 0
            End If
        End If
    End Sub

    Private Sub Label19_Click(sender As Object, e As EventArgs) Handles Label19.Click

    End Sub

    ''' <summary>
    ''' Deletes the selected HRU from ListView4 and all of its rows from ListView3, then closes the
    ''' gap in the numbering. It does nothing unless exactly one item is selected.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Dim HRU_Number As Integer
        Dim i, j, k As Integer

        If ListView4.SelectedItems.Count <> 1 Then
            Exit Sub
        End If

        ' Option Strict Off converts the item text to Integer. Comparing text with HRU_Number
        ' below also converts the text to a number, so "10" ranks above 9.
        HRU_Number = ListView4.Items(ListView4.SelectedItems(0).Index).Text

        ListView4.SelectedItems(0).Remove()

        ' ListView4 numbers are rewritten from each item's position, 1 to n.
        For i = 0 To ListView4.Items.Count - 1
            ListView4.Items(i).Text = ListView4.Items(i).Index + 1
        Next

        ' Walks from the last index down, so each Remove only shifts items already visited. The
        ' loop's end value is fixed at the starting count.
        k = ListView3.Items.Count - 1 'HRU table
        'remove HRU
        For i = 0 To ListView3.Items.Count - 1
            j = k - i
            If ListView3.Items(j).Text = HRU_Number Then
                ListView3.Items(j).Remove()
            End If
        Next

        'Diminish the serial number In the HRU list by one successive Value after removing the previous HRU
        k = ListView3.Items.Count - 1
        For i = 0 To ListView3.Items.Count - 1
            j = k - i
            ' Rows equal to HRU_Number are already gone, so this lowers every higher number by one.
            ' Removing unit 2 of 4 turns 3 and 4 into 2 and 3.
            If ListView3.Items(j).Text > HRU_Number - 1 Then
                ListView3.Items(j).Text = ListView3.Items(j).Text - 1
            End If
        Next

        ' Sets the spinner to one past the remaining count, the next HRU number.
        NumericUpDown1.Value = ListView4.Items.Count + 1

    End Sub

    Private Sub ListView3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView3.SelectedIndexChanged

    End Sub

    Private Sub TextBox20_TextChanged(sender As Object, e As EventArgs) Handles TextBox20.TextChanged

    End Sub

    Private Sub TextBox3_TextChanged(sender As Object, e As EventArgs) Handles TextBox3.TextChanged


    End Sub

    ''' <summary>
    ''' This handler is empty, so checking RadioButton12 updates TextBox28 only through another
    ''' button's CheckedChanged or the next TextBox21 or TextBox4 recalculation.
    ''' </summary>
    Private Sub RadioButton12_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton12.CheckedChanged

    End Sub

    Private Sub TextBox28_TextChanged(sender As Object, e As EventArgs) Handles TextBox28.TextChanged

    End Sub

    Private Sub Label35_Click(sender As Object, e As EventArgs) Handles Label35.Click

    End Sub

    ''' <summary>
    ''' Disposes the component container only on an explicit dispose. MyBase.Dispose sits in
    ''' Finally, so it runs even if that call throws.
    ''' </summary>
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
End Class
