' Collects rainfall, soil, slope, cover and practice inputs, and on Button3 multiplies them per
' period into rows of ListView3, with one summary row per run in ListView4. Rainfall values come
' from one of three sources: a CSV read into ListView1 and passed through an equation picked in
' ComboBox2, a CSV read into ListView2 and copied as is, or a station's comma list. The soil value
' is TextBox6, which RadioButton5 fills from six textboxes; the cover values come from the
' ComboBox8/ComboBox7 pair into ListView5, and ComboBox10 sets the practice value in TextBox27.
' Several visible combo boxes drive hidden twins by shared index, so their item lists must stay
' aligned. NumericUpDown1 numbers each run and is advanced after the rows are added, which ties
' each ListView4 row to its ListView3 rows.
Partial Public Class Form1
    Inherits Form

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' test stays 10 only if every check below passes. Each failing check shows its own message
        ' and sets 20, and no check stops the others, so one click can show several messages and
        ' then add nothing.
        Dim test As Integer = 10
        If ComboBox1.SelectedIndex = 0 Then
            MsgBox("select station")
            test = 20
        End If
        If RadioButton1.Checked Then
            If TextBox1.Text = "Add new data" Then
                MsgBox("Add Rainfall file")
                test = 20
            End If
        End If
        If RadioButton2.Checked Then
            If TextBox2.Text = "Add new data" Then
                MsgBox("Add Monthly R file")
                test = 20
            End If

        End If

        'UNTUK TAHUNAN B
        If RadioButton4.Checked Then
            If ComboBox3.SelectedIndex = 0 Then
                MsgBox("Select Soil")
                test = 20
            End If
        End If
        ' Val turns empty or non-numeric text in TextBox28 and TextBox29 into 0, which is refused.
        If Val(TextBox28.Text) <= 0 Then
            MsgBox("Add LS factor")
            test = 20
        End If
        If ListView5.Items.Count = 0 Then
            MsgBox("Select C factor")
            test = 20
        End If
        If RadioButton10.Checked Then
            If ComboBox11.SelectedIndex = 0 Then
                MsgBox("Select Definition P factor")
                test = 20
            End If
        End If
        If RadioButton11.Checked Then
            If ComboBox10.SelectedIndex = 0 Then
                MsgBox("Select P factor watershed")
                test = 20
            End If
        End If
        If Val(TextBox29.Text) <= 0 Then
            MsgBox("Add HRU area")
            test = 20
        End If

        'INPUT
        If test = 10 Then
            ' The summary row is keyed by the current run number. The same number goes into column
            ' 0 of every ListView3 row of this run before the counter is advanced.
            ListView4.Items.Add(NumericUpDown1.Value)
            ListView4.Items(ListView4.Items.Count - 1).SubItems.Add("INPUTED")   'Untuk menambah Items pada subitem 1
            'UNTUK INPUT TAHUNAN BULANAN RAIN VARIABLES
            If RadioButton1.Checked = True Then
                ' ComboBox6 follows ComboBox2's index and holds five comma fields a,b,c,d,op. The
                ' value is a*x^b * c*y^d when op is "*", otherwise a*x^b + c*y^d, with x the row's
                ' third field and y its second. For "2,1,3,1,+" and a row with second field 4 and
                ' third field 10, this gives 2*10 + 3*4 = 32; with "*" it gives 2*10*3*4 = 240.
                Dim param() As String = ComboBox6.Text.Split(","c)
                For i = 0 To ListView1.Items.Count - 1
                    ' A freshly loaded three-field row has SubItems.Count 3. Once computed it has
                    ' 4, so running again overwrites column 3 instead of appending another column.
                    If ListView1.Items(i).SubItems.Count = 4 Then
                        If param(4) = "*" Then
                            ListView1.Items(i).SubItems(3).Text = param(0) * ((ListView1.Items(i).SubItems(2).Text) ^ param(1)) * param(2) * ((ListView1.Items(i).SubItems(1).Text) ^ param(3))
                        Else
                            ListView1.Items(i).SubItems(3).Text = param(0) * ((ListView1.Items(i).SubItems(2).Text) ^ param(1)) + param(2) * ((ListView1.Items(i).SubItems(1).Text) ^ param(3))
                        End If

                    Else
                        If param(4) = "*" Then
                            ListView1.Items(i).SubItems.Add(param(0) * ((ListView1.Items(i).SubItems(2).Text) ^ param(1)) * param(2) * ((ListView1.Items(i).SubItems(1).Text) ^ param(3)))
                        Else
                            ListView1.Items(i).SubItems.Add(param(0) * ((ListView1.Items(i).SubItems(2).Text) ^ param(1)) + param(2) * ((ListView1.Items(i).SubItems(1).Text) ^ param(3)))
                        End If

                    End If
                    ' Each source row becomes a ListView3 row of run number, first field, second
                    ' field and computed value. The second field is the period used later for the
                    ' C lookup.
                    ListView3.Items.Add(NumericUpDown1.Value)
                    ListView3.Items(ListView3.Items.Count - 1).SubItems.Add(ListView1.Items(i).Text)
                    ListView3.Items(ListView3.Items.Count - 1).SubItems.Add(ListView1.Items(i).SubItems(1).Text)
                    ListView3.Items(ListView3.Items.Count - 1).SubItems.Add(ListView1.Items(i).SubItems(3).Text)
                Next
                NumericUpDown1.Value = NumericUpDown1.Value + 1

                'FOR TAHUNAN REKAP, BULANAN REKAP, BULANAN 
            ElseIf RadioButton2.Checked = True Then
                ' Rows from the five-field CSV are copied with their fifth field as the value,
                ' with no equation applied.
                For i = 0 To ListView2.Items.Count - 1
                    ListView3.Items.Add(NumericUpDown1.Value)
                    ListView3.Items(ListView3.Items.Count - 1).SubItems.Add(ListView2.Items(i).Text)
                    ListView3.Items(ListView3.Items.Count - 1).SubItems.Add(ListView2.Items(i).SubItems(1).Text)
                    ListView3.Items(ListView3.Items.Count - 1).SubItems.Add(ListView2.Items(i).SubItems(4).Text)
                Next
                NumericUpDown1.Value = NumericUpDown1.Value + 1
                'UNTUK HARIAN 
            ElseIf RadioButton3.Checked = True Then
                ' ComboBox5 follows ComboBox1's index, so this is the selected station's comma
                ' list. Each value becomes one row with "--" as first field and its position from
                ' 1 as period, so "a,b,c" gives periods 1, 2 and 3.
                Dim param() As String = ComboBox5.Text.Split(","c)
                For i = 0 To param.Count - 1
                    ListView3.Items.Add(NumericUpDown1.Value)
                    ListView3.Items(ListView3.Items.Count - 1).SubItems.Add("--")
                    ListView3.Items(ListView3.Items.Count - 1).SubItems.Add(i + 1)
                    ListView3.Items(ListView3.Items.Count - 1).SubItems.Add(param(i))
                Next
                NumericUpDown1.Value = NumericUpDown1.Value + 1
            End If

            'TAMBAH UNTUK SOIL NAME
            For i = 0 To ListView3.Items.Count - 1
                If ListView3.Items(i).SubItems.Count = 4 Then
                    ListView3.Items(i).SubItems.Add(TextBox6.Text)
                End If
            Next
            ListView4.Items(ListView4.Items.Count - 1).SubItems.Add(TextBox6.Text)

            'TAMBAH UNTUK K
            For i = 0 To ListView3.Items.Count - 1
                ' Column 5 is TextBox28, the value checked above as LS factor.
                If ListView3.Items(i).SubItems.Count = 5 Then
                    ListView3.Items(i).SubItems.Add(TextBox28.Text)
                End If
            Next
            ListView4.Items(ListView4.Items.Count - 1).SubItems.Add(TextBox28.Text)

            'TAMBAH C, (diambil berdasarkan kode tabel yang ada)
            For i = 0 To ListView3.Items.Count - 1
                ' Column 6 takes the cover value for the row's period: period j, compared as a
                ' number with column 2, picks SubItems(j) of ListView5's first row, so period 3
                ' gets the third value after the name. A period with no match below ListView5's
                ' column count gets no column 6, and every later step, needing an exact count,
                ' then skips that row.
                If ListView3.Items(i).SubItems.Count = 6 Then
                    For j = 1 To ListView5.Columns.Count - 1
                        If ListView3.Items(i).SubItems(2).Text = j Then
                            ListView3.Items(i).SubItems.Add(ListView5.Items(0).SubItems(j).Text)
                        End If
                    Next
                End If
            Next

            ListView4.Items(ListView4.Items.Count - 1).SubItems.Add("INPUTED")

            'TAMBAH P
            For i = 0 To ListView3.Items.Count - 1
                If ListView3.Items(i).SubItems.Count = 7 Then
                    ' Column 7 is TextBox27, the practice value set by the ComboBox10 handler.
                    ListView3.Items(i).SubItems.Add(TextBox27.Text)
                End If
            Next
            ListView4.Items(ListView4.Items.Count - 1).SubItems.Add(TextBox27.Text)

            'TAMBAH EI
            For i = 0 To ListView3.Items.Count - 1
                If ListView3.Items(i).SubItems.Count = 8 Then
                    ' Column 8 is the product of columns 3 to 7, rounded to four decimals. The
                    ' texts are converted to numbers implicitly, so a non-numeric entry raises a
                    ' conversion error here.
                    ListView3.Items(i).SubItems.Add(Math.Round((ListView3.Items(i).SubItems(3).Text) * (ListView3.Items(i).SubItems(4).Text) * (ListView3.Items(i).SubItems(5).Text) * (ListView3.Items(i).SubItems(6).Text) * ListView3.Items(i).SubItems(7).Text, 4))
                End If
            Next
            'TAMBAH LAHAN PERLADANGAN
            For i = 0 To ListView3.Items.Count - 1
                If ListView3.Items(i).SubItems.Count = 9 Then
                    ' Column 9 is TextBox29, the value checked above as HRU area.
                    ListView3.Items(i).SubItems.Add(TextBox29.Text)
                End If
            Next
            ListView4.Items(ListView4.Items.Count - 1).SubItems.Add(TextBox30.Text)

            'AREA
            For i = 0 To ListView3.Items.Count - 1
                If ListView3.Items(i).SubItems.Count = 10 Then
                    ' Column 10 multiplies the factors of column 8 by column 9, recomputed from
                    ' the raw texts instead of from the rounded column 8, so that rounding does
                    ' not carry over.
                    ListView3.Items(i).SubItems.Add(Math.Round((ListView3.Items(i).SubItems(3).Text) * (ListView3.Items(i).SubItems(4).Text) * (ListView3.Items(i).SubItems(5).Text) * (ListView3.Items(i).SubItems(6).Text) * (ListView3.Items(i).SubItems(7).Text) * (ListView3.Items(i).SubItems(9).Text), 4))
                End If
            Next
            For i = 0 To ListView3.Items.Count - 1
                If ListView3.Items(i).SubItems.Count = 11 Then
                    ' Column 11 is TextBox30.
                    ListView3.Items(i).SubItems.Add(TextBox30.Text)
                End If
            Next
            ListView4.Items(ListView4.Items.Count - 1).SubItems.Add(TextBox29.Text)
            For i = 0 To ListView3.Items.Count - 1
                If ListView3.Items(i).SubItems.Count = 12 Then
                    ' Column 12 is the product of columns 3 to 7, 9 and 11, rounded to four
                    ' decimals. With all factors 1, column 9 at 2 and column 11 at 0.5, columns 8,
                    ' 10 and 12 read 1, 2 and 1.
                    ListView3.Items(i).SubItems.Add(Math.Round((ListView3.Items(i).SubItems(3).Text) * (ListView3.Items(i).SubItems(4).Text) * (ListView3.Items(i).SubItems(5).Text) * (ListView3.Items(i).SubItems(6).Text) * (ListView3.Items(i).SubItems(7).Text) * (ListView3.Items(i).SubItems(9).Text) * (ListView3.Items(i).SubItems(11).Text), 4))
                End If
            Next

        End If


    End Sub

    ''' <summary>
    ''' The slope table for the P factor: the lower bound of each slope class (%), then one column
    ''' for each ComboBox10 practice. Index 0 is the placeholder choice in each list.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Rows must stay in ascending order of column 0, because the ComboBox10 handler finds the
        ' slope row by counting bounds above the slope.
        DataGridView1.Rows.Add(0, 0.6, 0.3, 0.12)
        DataGridView1.Rows.Add(3, 0.5, 0.25, 0.1)
        DataGridView1.Rows.Add(9, 0.6, 0.3, 0.12)
        DataGridView1.Rows.Add(13, 0.7, 0.35, 0.14)
        DataGridView1.Rows.Add(17, 0.8, 0.4, 0.16)
        DataGridView1.Rows.Add(21, 0.9, 0.45, 0.18)
        ' Setting each index fires the matching SelectedIndexChanged handler. This aligns the
        ' hidden twins and, for ComboBox8, clears ListView5 and refills ComboBox7.
        ComboBox1.SelectedIndex = 0
        ComboBox2.SelectedIndex = 0
        ComboBox3.SelectedIndex = 0
        ComboBox8.SelectedIndex = 0
        ComboBox10.SelectedIndex = 0
        ComboBox11.SelectedIndex = 0
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        OpenData(OpenFileDialog1, TextBox1, ListView1)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        OpenData(OpenFileDialog2, TextBox2, ListView2)
    End Sub

    ''' <summary>
    ''' Each line after the header of the chosen CSV file becomes one row of the list, one field a
    ''' column: Year,Month,Rainfall for ListView1, and Year,Month,Rainfall,Rain days,R for ListView2.
    ''' </summary>
    Private Sub OpenData(Dialog As OpenFileDialog, Path As TextBox, Data As ListView)
        ' Cancelling returns before anything is cleared, so the list and the path box keep the
        ' previous file.
        If Dialog.ShowDialog() <> DialogResult.OK Then
            Exit Sub
        End If
        Dim Lines() As String = IO.File.ReadAllLines(Dialog.FileName)
        Data.Items.Clear()
        ' Starts at 1 to skip the header. The first field becomes the item text and the rest its
        ' subitems, so a three-field line gives SubItems.Count 3, which Button3 relies on. A file
        ' holding only a header leaves the list empty.
        For i = 1 To Lines.Count - 1
            Data.Items.Add(New ListViewItem(Lines(i).Split(","c)))
        Next
        Path.Text = Dialog.FileName
    End Sub

    'STATION, EQUATION AND SOIL: the hidden lists hold the values in the same order
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Each hidden list here and in the next two handlers must have at least as many items as
        ' its visible partner, since an index past its end throws ArgumentOutOfRangeException.
        ComboBox5.SelectedIndex = ComboBox1.SelectedIndex
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged
        ComboBox6.SelectedIndex = ComboBox2.SelectedIndex
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox3.SelectedIndexChanged
        ComboBox4.SelectedIndex = ComboBox3.SelectedIndex
    End Sub

    Private Sub ComboBox8_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox8.SelectedIndexChanged
        ListView5.Items.Clear()
        ComboBox7.Items.Clear()
        Dim param() As String
        ' ComboBox9 entries are comma lists of group, name, then values; index 0 is skipped.
        ' ComboBox7 gets the name of each entry whose group equals ComboBox8's text, and ListView5
        ' was cleared first, so a change of group drops the previous cover row.
        For i As Integer = 1 To ComboBox9.Items.Count - 1
            param = ComboBox9.Items(i).ToString.Split(","c)
            If ComboBox8.Text = param(0) Then
                ComboBox7.Items.Add(param(1))
            End If
        Next
    End Sub

    Private Sub ComboBox7_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox7.SelectedIndexChanged
        ListView5.Items.Clear()
        Dim param() As String
        For i As Integer = 1 To ComboBox9.Items.Count - 1
            param = ComboBox9.Items(i).ToString.Split(","c)
            If ComboBox8.Text = param(0) Then
                If ComboBox7.Text = param(1) Then
                    ' The row text is group_name, and each value from the third field on becomes a
                    ' subitem, so value k lands at SubItems(k), the index Button3 uses for period
                    ' k. Subitems always go to row 0, so a second matching entry adds its values
                    ' to that same row.
                    ListView5.Items.Add(param(0) + "_" + param(1))
                    For x = 2 To param.Count - 1
                        ListView5.Items(0).SubItems.Add(param(x))
                    Next
                End If
            End If
        Next
    End Sub

    'SOIL FACTOR UNTUK P
    Private Sub ComboBox10_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox10.SelectedIndexChanged
        ' Both branches are reached only through ComboBox10's change event, and each writes its
        ' result to TextBox27.
        If RadioButton11.Checked = True Then
            If ComboBox10.SelectedIndex > 0 Then

                Dim x, y As Integer
                ' y starts at the last row and drops by one for each row whose lower bound exceeds
                ' the slope in TextBox5, ending at the last row whose bound is not above it. For
                ' slope 10, rows 13, 17 and 21 exceed it, so y = 5 - 3 = 2, the row with 9; with
                ' ComboBox10 index 2 this gives 0.3.
                y = DataGridView1.RowCount - 1
                For i = 0 To DataGridView1.RowCount - 1
                    x = DataGridView1.RowCount - 1 - i
                    If Val(DataGridView1.Item(0, x).Value) > Val(TextBox5.Text) Then
                        y += -1
                    End If
                Next

                ' The column is ComboBox10's index, so its items after the placeholder must match
                ' table columns 1 to 3 in order.
                TextBox27.Text = DataGridView1.Item(ComboBox10.SelectedIndex, y).Value
            Else
                TextBox27.Text = 0
            End If
        ElseIf RadioButton10.Checked = True Then
            ' ComboBox12 is the hidden value list aligned with ComboBox11 by index.
            ComboBox12.SelectedIndex = ComboBox11.SelectedIndex
            If ComboBox11.SelectedIndex <> 0 Then
                TextBox27.Text = ComboBox12.Text
            Else
                TextBox27.Text = 0
            End If
        End If
    End Sub

    Private Sub TextBox3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox3.KeyPress
        ' Lets through only digits, control keys such as Backspace, and the period; every KeyPress
        ' handler below repeats this filter. A second period is still accepted, and Val stops
        ' reading at it.
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) And e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox4.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) And e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox5_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox5.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) And e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox7_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox7.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) And e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox8_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox8.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) And e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox9_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox9.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) And e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox10_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox10.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) And e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox11_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox11.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) And e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox12_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox12.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) And e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox13_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) And e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox20_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox20.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) And e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox21_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox21.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) And e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox6_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox6.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) And e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox26_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) And e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox27_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox27.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) And e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox29_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox29.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) And e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox30_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox30.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) And e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub RadioButton5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton5.CheckedChanged
        If RadioButton5.Checked = True Then
            ' ^1.14 applies only to (TextBox12 + TextBox11) * (100 - TextBox10). With TextBox7 2,
            ' that sum 50, TextBox10 20, TextBox8 2 and TextBox9 3, 4000^1.14 is about 12772,
            ' times 0.0021 gives 26.82, and the other terms are 0. So 1.32 * 0.2682 / 9.8 shows
            ' 0.0361, and Format always gives four decimals.
            TextBox6.Text = Format(Math.Round(1.32 * (((0.00021 * (12 - Val(TextBox7.Text)) * ((Val(TextBox12.Text) + Val(TextBox11.Text)) * (100 - Val(TextBox10.Text))) ^ 1.14) + (3.25 * (Val(TextBox8.Text) - 2)) + (2.5 * (Val(TextBox9.Text) - 3))) / 100) / 9.8, 4), "0.0000")
        End If
    End Sub

    ''' <summary>
    ''' This handler and the next five repeat the same expression, so TextBox6 follows every input
    ''' change while RadioButton5 is checked. Any change to the formula has to be made in all seven
    ''' copies.
    ''' </summary>
    Private Sub TextBox7_TextChanged(sender As Object, e As EventArgs) Handles TextBox7.TextChanged
        If RadioButton5.Checked = True Then
            TextBox6.Text = Format(Math.Round(1.32 * (((0.00021 * (12 - Val(TextBox7.Text)) * ((Val(TextBox12.Text) + Val(TextBox11.Text)) * (100 - Val(TextBox10.Text))) ^ 1.14) + (3.25 * (Val(TextBox8.Text) - 2)) + (2.5 * (Val(TextBox9.Text) - 3))) / 100) / 9.8, 4), "0.0000")
        End If
    End Sub

    Private Sub TextBox8_TextChanged(sender As Object, e As EventArgs) Handles TextBox8.TextChanged
        If RadioButton5.Checked = True Then
            TextBox6.Text = Format(Math.Round(1.32 * (((0.00021 * (12 - Val(TextBox7.Text)) * ((Val(TextBox12.Text) + Val(TextBox11.Text)) * (100 - Val(TextBox10.Text))) ^ 1.14) + (3.25 * (Val(TextBox8.Text) - 2)) + (2.5 * (Val(TextBox9.Text) - 3))) / 100) / 9.8, 4), "0.0000")
        End If
    End Sub

    Private Sub TextBox9_TextChanged(sender As Object, e As EventArgs) Handles TextBox9.TextChanged
        If RadioButton5.Checked = True Then
            TextBox6.Text = Format(Math.Round(1.32 * (((0.00021 * (12 - Val(TextBox7.Text)) * ((Val(TextBox12.Text) + Val(TextBox11.Text)) * (100 - Val(TextBox10.Text))) ^ 1.14) + (3.25 * (Val(TextBox8.Text) - 2)) + (2.5 * (Val(TextBox9.Text) - 3))) / 100) / 9.8, 4), "0.0000")
        End If
    End Sub

    Private Sub TextBox12_TextChanged(sender As Object, e As EventArgs) Handles TextBox12.TextChanged
        If RadioButton5.Checked = True Then
            TextBox6.Text = Format(Math.Round(1.32 * (((0.00021 * (12 - Val(TextBox7.Text)) * ((Val(TextBox12.Text) + Val(TextBox11.Text)) * (100 - Val(TextBox10.Text))) ^ 1.14) + (3.25 * (Val(TextBox8.Text) - 2)) + (2.5 * (Val(TextBox9.Text) - 3))) / 100) / 9.8, 4), "0.0000")
        End If
    End Sub

    Private Sub TextBox11_TextChanged(sender As Object, e As EventArgs) Handles TextBox11.TextChanged
        If RadioButton5.Checked = True Then
            TextBox6.Text = Format(Math.Round(1.32 * (((0.00021 * (12 - Val(TextBox7.Text)) * ((Val(TextBox12.Text) + Val(TextBox11.Text)) * (100 - Val(TextBox10.Text))) ^ 1.14) + (3.25 * (Val(TextBox8.Text) - 2)) + (2.5 * (Val(TextBox9.Text) - 3))) / 100) / 9.8, 4), "0.0000")
        End If
    End Sub

    Private Sub TextBox10_TextChanged(sender As Object, e As EventArgs) Handles TextBox10.TextChanged
        If RadioButton5.Checked = True Then
            TextBox6.Text = Format(Math.Round(1.32 * (((0.00021 * (12 - Val(TextBox7.Text)) * ((Val(TextBox12.Text) + Val(TextBox11.Text)) * (100 - Val(TextBox10.Text))) ^ 1.14) + (3.25 * (Val(TextBox8.Text) - 2)) + (2.5 * (Val(TextBox9.Text) - 3))) / 100) / 9.8, 4), "0.0000")
        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Shows the default instance of Form2, so clicking again while it is open brings back that
        ' same form.
        Form2.Show()
    End Sub

    Private Sub TextBox22_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label29_Click(sender As Object, e As EventArgs)

    End Sub

End Class
