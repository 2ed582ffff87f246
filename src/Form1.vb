Public Class Form1
    ''' <summary>
    ''' Gas constant in cal per mole per kelvin, so every energy handed to the Boltzmann factor
    ''' exp(-dE/(R*T)) must be in cal/mole and every temperature in kelvin.
    ''' </summary>
    Const R As Double = 1.98717                'cal mole^-1 K^-1
    Dim NConf As Integer
    ''' <summary>
    ''' Conformer energies in cal/mole, converted by CalcBoltz from the kcal/mole values typed into
    ''' column 1 of the grids.
    ''' </summary>
    Public En() As Double
    Public T() As Double
    ''' <summary>
    ''' Energy of each conformer above the lowest one, so the most stable conformer has 0 and a
    ''' Boltzmann factor of exactly 1.
    ''' </summary>
    Public deltaE() As Double
    Public Percent0() As Double                 '% Populations at 0 ºC
    Public Percent20() As Double                '% Populations at 20 ºC
    Public Percent25() As Double                '% Populations at 25 ºC
    Public Percent27() As Double                '% Populations at 27 ºC
    Public Percent30() As Double                '% Populations at 30 ºC
    ''' <summary>
    ''' Populations for the user-chosen temperatures, indexed by conformer and then by temperature
    ''' step; filled by CalcBoltz and shown in DataGridView1 from column 2 on.
    ''' </summary>
    Public Percent(,) As Double                 '% Populations at other
    Public Emin As Double
    ''' <summary>
    ''' Tmin and Tmax are held in kelvin, while the text boxes show degrees Celsius; Tc0 converts
    ''' between them.
    ''' </summary>
    Public Tmin As Double
    Public Tmax As Double
    Public Tinc As Double
    Public TNp As Integer
    Public SU As String
    Public SC As String
    ''' <summary>
    ''' Fixed temperatures in kelvin used for the five standard population columns of DataGridView2.
    ''' </summary>
    Const Tc0 As Double = 273.15
    Const Tc20 As Double = 293.15
    Const Tc25 As Double = 298.15
    Const Tc27 As Double = 300.15
    Const Tc30 As Double = 303.15
   
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Reads the starting range from the boxes' initial text; with Tmin 10 ºC, Tinc 5 and TNp
        ' 4, Tmax is 283.15 + 3*5 = 298.15 K, and TextBox5 shows 25.
        Tmin = CDbl(TextBox2.Text) + Tc0
        Tinc = CDbl(TextBox3.Text)
        TNp = CInt(TextBox4.Text)
        Tmax = Tmin + (TNp - 1) * Tinc
        TextBox5.Text = (Tmax - Tc0)
        ReDim T(0 To (TNp - 1))
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        Dim X As DataGridView = DataGridView1
        Dim Y As DataGridView = DataGridView2
        Dim i As Integer

        ' Enter with a positive conformer count rebuilds both grids; any other key, or a count of
        ' zero or less, leaves everything unchanged.
        If e.KeyChar = Chr(13) And (CInt(Val(Me.TextBox1.Text)) > 0) Then    'User pressed <enter> in textbox TextBox1 holding at least one conformer

            NConf = Val(TextBox1.Text)

            'Redimension matrices depending in the number of conformers (NConf)
            ReDim En(0 To (NConf - 1))
            ReDim deltaE(0 To (NConf - 1))
            ReDim Percent0(0 To (NConf - 1))
            ReDim Percent20(0 To (NConf - 1))
            ReDim Percent25(0 To (NConf - 1))
            ReDim Percent27(0 To (NConf - 1))
            ReDim Percent30(0 To (NConf - 1))
            ' Arrays are resized here rather than at load time because their length depends on the
            ' conformer count and the number of temperature steps.
            ReDim Percent(0 To NConf, 0 To (TNp - 1))

            'Clear Datagrids #1 and #2
            If X.Rows.Count > 0 Then
                ' Each pass removes the last row of both grids, so after Rows.Count passes both
                ' grids are empty; both grids always have the same number of rows.
                For i = 0 To X.Rows.Count - 1
                    X.Rows.Remove(X.Rows.Item(X.Rows.Count - 1))
                    Y.Rows.Remove(Y.Rows.Item(Y.Rows.Count - 1))
                Next i
            End If

            ' Column 1 of DataGridView2 is unlocked for energy entry here and locked again by
            ' DataGridView2_CellEndEdit once the last row has been edited.
            Y.Columns(1).ReadOnly = False
            Y.Columns(1).DefaultCellStyle.SelectionBackColor = SystemColors.Highlight

            'Add rows to both datagrids
            X.Rows.Add(NConf)
            Y.Rows.Add(NConf)

            'Fill col 1 (containing conformer number) of both datagrids
            For i = 0 To NConf - 1
                X.Rows(i).Cells(0).Value = i + 1
                Y.Rows(i).Cells(0).Value = i + 1
            Next i

            'Format DataGridView #1
            PrepDataGrid1()

            'Show both DataGridViews and hide copy buttons
            X.Visible = True
            Y.Visible = True
            Button1.Visible = False
            Button3.Visible = False
            GroupBox1.Visible = True
            GroupBox1.Enabled = False
            ButtonRestart.Visible = True

            'Put focus in DataGridView #2 and make the appropriate cell active
            Y.Focus()
            ' Focus lands on column 0 of DataGridView2, so the simulated Right arrow moves the
            ' current cell to the energy column for immediate typing.
            SendKeys.Send("{Right}")

        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Call CalcBoltz()
    End Sub

    ''' <summary>
    ''' Turns the entered energies into percentage populations: each conformer's share is its
    ''' Boltzmann factor divided by the sum of all factors at that temperature, times 100. For
    ''' example, with energies 0 and 1 kcal/mole at 298.15 K, R*T is about 592.5, the factors are 1
    ''' and 0.185, and the populations are about 84.4% and 15.6%.
    ''' </summary>
    Sub CalcBoltz()
        Dim X As DataGridView = DataGridView1
        Dim Y As DataGridView = DataGridView2
        Dim i As Integer
        Dim j As Integer
        Dim SumBoltz As Double


        ' Resized and refilled below so the chosen temperatures follow the current Tmin, Tinc and
        ' TNp.
        ReDim T(0 To (TNp - 1))

        For i = 0 To NConf - 1
            ' Energies are read from DataGridView1, where DataGridView2_CellEndEdit copies each
            ' edited value; the input is in kcal/mole and the factor of 1000 gives cal/mole.
            En(i) = (X(1, i).Value) * 1000          'En in cal/mole
        Next i

        ' Find minimum energy, Emin
        Emin = En(0)
        For i = 1 To NConf - 1
            If (En(i) < Emin) Then Emin = En(i)
        Next i

        ' Find deltaE
        For i = 0 To NConf - 1
            deltaE(i) = En(i) - Emin
        Next i

        ' Calculate % populations at 0 ºC
        SumBoltz = 0.0
        For i = 0 To NConf - 1
            SumBoltz = SumBoltz + Math.Exp(-deltaE(i) / (R * Tc0))
        Next i

        For i = 0 To NConf - 1
            Percent0(i) = 100.0 * Math.Exp(-deltaE(i) / (R * Tc0)) / SumBoltz
            ' Only the displayed value is rounded to three decimals; Percent0 keeps full
            ' precision.
            Y(2, i).Value = Math.Round(Percent0(i), 3)
        Next i

        ' Calculate % populations at 20 ºC
        SumBoltz = 0.0
        For i = 0 To NConf - 1
            SumBoltz = SumBoltz + Math.Exp(-deltaE(i) / (R * Tc20))
        Next i

        For i = 0 To NConf - 1
            Percent20(i) = 100.0 * Math.Exp(-deltaE(i) / (R * Tc20)) / SumBoltz
            Y(3, i).Value = Math.Round(Percent20(i), 3)
        Next i


        ' Calculate % populations at 25 ºC
        SumBoltz = 0.0
        For i = 0 To NConf - 1
            SumBoltz = SumBoltz + Math.Exp(-deltaE(i) / (R * Tc25))
        Next i

        For i = 0 To NConf - 1
            Percent25(i) = 100.0 * Math.Exp(-deltaE(i) / (R * Tc25)) / SumBoltz
            Y(4, i).Value = Math.Round(Percent25(i), 3)
        Next i


        ' Calculate % populations at 27 ºC
        SumBoltz = 0.0
        For i = 0 To NConf - 1
            SumBoltz = SumBoltz + Math.Exp(-deltaE(i) / (R * Tc27))
        Next i

        For i = 0 To NConf - 1
            Percent27(i) = 100.0 * Math.Exp(-deltaE(i) / (R * Tc27)) / SumBoltz
            Y(5, i).Value = Math.Round(Percent27(i), 3)
        Next i

        ' Calculate % populations at 30 ºC
        SumBoltz = 0.0
        For i = 0 To NConf - 1
            SumBoltz = SumBoltz + Math.Exp(-deltaE(i) / (R * Tc30))
        Next i

        For i = 0 To NConf - 1
            Percent30(i) = 100.0 * Math.Exp(-deltaE(i) / (R * Tc30)) / SumBoltz
            Y(6, i).Value = Math.Round(Percent30(i), 3)
        Next i

        ' Generate % populations for other selected temperatures
        For j = 0 To Me.TNp - 1
            ' Step j of the chosen range, in kelvin; the same formula as in PrepDataGrid1, so the
            ' values agree with the column headers.
            T(j) = Tmin + j * Tinc

            ' Calculate the sum of Boltzmann factors
            SumBoltz = 0.0
            For i = 0 To NConf - 1
                SumBoltz = SumBoltz + Math.Exp(-deltaE(i) / (R * T(j)))
            Next i

            For i = 0 To NConf - 1
                Percent(i, j) = 100.0 * Math.Exp(-deltaE(i) / (R * T(j))) / SumBoltz
                ' Column j+2 matches the header built for temperature step j, because columns 0
                ' and 1 hold the conformer number and the energy.
                X(j + 2, i).Value = Math.Round(Percent(i, j), 3)
            Next i
        Next j
        ' Show copy buttons
        Button1.Visible = True
        Button3.Visible = True

    End Sub

    Private Sub ButtonRestart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRestart.Click
        Dim X As DataGridView = DataGridView1
        Dim Y As DataGridView = DataGridView2

        ' The arrays and grid contents are kept; only the display is reset, and the next Enter in
        ' TextBox1 rebuilds everything.
        X.Visible = False
        Y.Visible = False

        Button1.Visible = False
        Button3.Visible = False

        GroupBox1.Enabled = True
        TextBox1.SelectAll()
        TextBox1.Focus()


    End Sub

    Private Sub TextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
        ' Each Enter on a number updates the values that depend on this box and moves to the next one, ending
        ' at TextBox1.
        If e.KeyChar = Chr(13) And IsNumeric(TextBox2.Text) Then
            ' Changing the start temperature moves the whole range, so Tmax and TextBox5 are
            ' recomputed with the current step size and number of steps.
            Tmin = CDbl(TextBox2.Text) + Tc0
            Tmax = Tmin + (TNp - 1) * Tinc
            TextBox5.Text = (Tmax - Tc0)
            Me.TextBox3.SelectAll()
            Me.TextBox3.Focus()
        End If
    End Sub

    Private Sub TextBox3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox3.KeyPress
        If e.KeyChar = Chr(13) And IsNumeric(TextBox3.Text) Then
            Tinc = CDbl(TextBox3.Text)
            ' With Tmin 20 ºC and TNp 3, a step of 2.5 gives Tmax = 293.15 + 5 = 298.15 K, shown
            ' as 25 in TextBox5.
            Tmax = Tmin + (TNp - 1) * Tinc
            TextBox5.Text = (Tmax - Tc0)
            Me.TextBox4.SelectAll()
            Me.TextBox4.Focus()
        End If
    End Sub

    Private Sub TextBox4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox4.KeyPress
        If e.KeyChar = Chr(13) And IsNumeric(TextBox4.Text) Then
            TNp = CInt(TextBox4.Text)
            Tmax = Tmin + (TNp - 1) * Tinc
            TextBox5.Text = (Tmax - Tc0)
            ' T is resized to the new step count so that PrepDataGrid1 and CalcBoltz can index it
            ' by step.
            ReDim T(0 To (TNp - 1))
            Me.TextBox1.SelectAll()
            Me.TextBox1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Sets DataGridView1 to exactly 2 + TNp columns: surplus columns are removed from the right,
    ''' existing ones are relabelled, and missing ones are added with the look of column 2.
    ''' </summary>
    Sub PrepDataGrid1()
        Dim X As DataGridView = DataGridView1
        Dim i As Integer
        ' TS holds the Celsius header label for each temperature step.
        Dim TS(0 To (TNp - 1)) As String

        ' Compute the chosen temperatures and their header labels
        For i = 0 To TNp - 1
            T(i) = Tmin + i * Tinc
            ' Str puts a leading space before non-negative numbers; for temperatures above 0 ºC
            ' that space is swapped for "+", so 5 ºC becomes "+5" while 0 ºC keeps its space and
            ' negative values keep their minus sign.
            TS(i) = Str(T(i) - Tc0)
            If T(i) > Tc0 Then TS(i) = "+" & Mid(TS(i), 2)
        Next i

        ' Clean datadrid #1 
        If X.Columns.Count > (2 + TNp) Then
            For i = X.Columns.Count - 1 To (2 + TNp) Step -1
                X.Columns.Remove(X.Columns(i))
            Next i
        End If

        'Update headers of datagrid #1
        For i = 2 To X.Columns.Count - 1
            X.Columns(i).HeaderText = "% at " & TS(i - 2) & " ºC"
        Next i

        'Create headers of datagrid #1
        If X.Columns.Count < (2 + TNp) Then
            For i = X.Columns.Count To (2 + TNp - 1)
                X.Columns.Add("Column" & Str(i + 1000), "% at " & TS(i - 2) & " ºC")
                ' New columns copy the width and cell style of column 2, so this step relies on
                ' DataGridView1 already having at least three columns.
                X.Columns(i).Width = X.Columns(2).Width
                X.Columns(i).DefaultCellStyle = X.Columns(2).DefaultCellStyle
                X.Columns(i).ReadOnly = True
                X.Columns(i).DefaultHeaderCellType = GetType(DataGridViewColumnHeaderCell)
                X.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
            Next i
        End If


    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
    End Sub

  
    Private Sub DataGridView2_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellEndEdit
        'Copy the cell (datavalue) into the same position in DataGridView1
        Dim X As DataGridView = DataGridView1
        Dim Y As DataGridView = DataGridView2
        ' Mirrors every edit into DataGridView1, which is where CalcBoltz reads the energies.
        X.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = Y.Rows(e.RowIndex).Cells(e.ColumnIndex).Value
        'If this was the last cell edited, start the main calcultion
        If e.RowIndex = Y.Rows.Count - 1 Then
            Y.Columns(1).ReadOnly = True
            Y.Columns(1).DefaultCellStyle.SelectionBackColor = Color.Fuchsia
            CalcBoltz()
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        CopyUsual()
    End Sub

    ''' <summary>
    ''' Builds tab-separated text with one line per row, each line ending in a tab and CRLF, and
    ''' puts it on the clipboard so it pastes into a spreadsheet as a grid.
    ''' </summary>
    Sub CopyUsual()
        Dim X As DataGridView = DataGridView2
        Dim i As Integer
        Dim j As Integer

        ' Copy DataGridView #2 to clipboard as tab delimited text (paste into Excel)
        SU = ""
        ' Copy column headers 
        For i = 0 To X.Columns.Count - 1
            SU = SU & X.Columns(i).HeaderText & Chr(9)
        Next i
        SU = SU & Chr(13) & Chr(10)

        'Copy the data in the grid
        For i = 0 To X.Rows.Count - 1
            For j = 0 To X.Columns.Count - 1
                ' In Visual Basic an empty cell value concatenates as an empty string, so the
                ' columns stay aligned.
                SU = SU & X.Rows(i).Cells(j).Value & Chr(9)
            Next j
            SU = SU & Chr(13) & Chr(10)
        Next i

        ' Clearing first keeps any earlier clipboard formats from surviving next to the new text.
        System.Windows.Forms.Clipboard.Clear()
        System.Windows.Forms.Clipboard.SetText(SU)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        CopyChosen()
    End Sub

    ''' <summary>
    ''' Same format as CopyUsual, but taken from DataGridView1, so the headers show the chosen
    ''' temperatures.
    ''' </summary>
    Sub CopyChosen()
        Dim X As DataGridView = DataGridView1
        Dim i As Integer
        Dim j As Integer

        ' Copy DataGridView #1 to clipboard as tab delimited text (paste into Excel)
        SU = ""

        ' Copy column headers
        For i = 0 To X.Columns.Count - 1
            SU = SU & X.Columns(i).HeaderText & Chr(9)
        Next i
        SU = SU & Chr(13) & Chr(10)

        'Copy the data in the grid
        For i = 0 To X.Rows.Count - 1
            For j = 0 To X.Columns.Count - 1
                SU = SU & X.Rows(i).Cells(j).Value & Chr(9)
            Next j
            SU = SU & Chr(13) & Chr(10)
        Next i

        System.Windows.Forms.Clipboard.Clear()
        System.Windows.Forms.Clipboard.SetText(SU)

    End Sub

End Class
