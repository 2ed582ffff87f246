''' <summary>
''' Drives a shown Form1 the way a user would, typing into its text boxes and pressing Enter,
''' editing energy cells and clicking buttons, then checks grid headers, computed percentages and
''' clipboard text against fixed expectations. Open, Enter and EnterConformers are the shared
''' helpers, and each test disposes its own form through Using. Conformer count goes in TextBox1 and
''' the range goes in TextBox2 to TextBox4, with TextBox5 showing the derived maximum. The usual
''' table (DataGridView2) and the chosen-range table (DataGridView1) fill only once every energy
''' cell has been edited.
''' </summary>
Public Class Form1Tests

    Private Shared Function Open() As Form1
        Dim f As New Form1
        f.Show()
        Return f
    End Function

    ''' <summary>
    ''' Assigning Text alone does not raise KeyPress, so the protected OnKeyPress is invoked by
    ''' reflection with Chr(13), which runs the form's Enter-key handlers for that box.
    ''' </summary>
    Private Shared Sub Enter(ByVal box As TextBox, ByVal text As String)
        box.Text = text
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, New Object() {New KeyPressEventArgs(Chr(13))})
    End Sub

    ' Enters the number of conformers, then ends the edit of each energy cell as a user would.
    Private Shared Sub EnterConformers(ByVal f As Form1, ByVal ParamArray energies As String())
        Dim Y As DataGridView = f.DataGridView2
        Enter(f.TextBox1, CStr(energies.Length))
        For i As Integer = 0 To energies.Length - 1
            ' Column 1 is the energy column; the cell must be current before BeginEdit so that
            ' EditingControl exists, and EndEdit commits the value as a finished user edit.
            Y.CurrentCell = Y(1, i)
            Y.BeginEdit(True)
            Y.EditingControl.Text = energies(i)
            Y.EndEdit()
        Next i
    End Sub

    ''' <summary>
    ''' Matches the clipboard row format: tab after every cell, including the last, then CRLF, e.g.
    ''' Row("1", "0") gives "1&lt;tab&gt;0&lt;tab&gt;&lt;CR&gt;&lt;LF&gt;".
    ''' </summary>
    Private Shared Function Row(ByVal ParamArray cells As String()) As String
        Return String.Join(vbTab, cells) & vbTab & vbCrLf
    End Function

    Private Shared Function Headers(ByVal X As DataGridView) As String()
        Return X.Columns.Cast(Of DataGridViewColumn)().Select(Function(c) c.HeaderText).ToArray()
    End Function

    <Fact>
    Public Sub StartShowsDefaultRange()
        Using f As Form1 = Open()
            Assert.Equal({"-50", "10", "11", "50"}, {f.TextBox2.Text, f.TextBox3.Text, f.TextBox4.Text, f.TextBox5.Text})
        End Using
    End Sub

    <Fact>
    Public Sub EnterInRangeBoxesRecomputesMaximum()
        Using f As Form1 = Open()
            ' Expected maximums follow start + step × (points − 1): -50 + 10 × 10 = 50, -20 + 10 ×
            ' 10 = 80, -20 + 5 × 10 = 30, -20 + 5 × 2 = -10; a blank start leaves the previous 50.
            Enter(f.TextBox2, "")
            Assert.Equal("50", f.TextBox5.Text)
            Enter(f.TextBox2, "-20")
            Assert.Equal("80", f.TextBox5.Text)
            Enter(f.TextBox3, "5")
            Assert.Equal("30", f.TextBox5.Text)
            Enter(f.TextBox4, "3")
            Assert.Equal("-10", f.TextBox5.Text)
        End Using
    End Sub

    <Fact>
    Public Sub NumberOfConformersBuildsNumberedRowsAndChosenColumns()
        Using f As Form1 = Open()
            ' Both zero and a blank count must leave the grids hidden and empty.
            Enter(f.TextBox1, "0")
            Enter(f.TextBox1, "")
            Assert.False(f.DataGridView1.Visible)
            Assert.Equal(0, f.DataGridView2.Rows.Count)

            Enter(f.TextBox1, "3")
            For Each grid As DataGridView In {f.DataGridView1, f.DataGridView2}
                Assert.True(grid.Visible)
                Assert.Equal({1, 2, 3}, grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CInt(r.Cells(0).Value)))
            Next
            ' Default range gives eleven temperature columns after the two fixed ones; zero is
            ' written with two spaces to align with signed values.
            Assert.Equal({"Conformer #", "Energy (kcal/mole)", "% at -50 ºC", "% at -40 ºC", "% at -30 ºC", "% at -20 ºC", "% at -10 ºC",
                          "% at  0 ºC", "% at +10 ºC", "% at +20 ºC", "% at +30 ºC", "% at +40 ºC", "% at +50 ºC"}, Headers(f.DataGridView1))
        End Using
    End Sub

    <Fact>
    Public Sub LastEnergyFillsPopulationsAndShowsCopyButtons()
        Using f As Form1 = Open()
            EnterConformers(f, "0", "0.6")

            Dim Y As DataGridView = f.DataGridView2
            ' Columns 2 to 6 of the usual table are 0, 20, 25, 27 and 30 ºC, as the copy test's
            ' headers show; the two conformers' percentages at 25 ºC sum to 100 (73.355 + 26.645).
            Assert.Equal({75.127, 73.691, 73.355, 73.223, 73.027}, {Y(2, 0).Value, Y(3, 0).Value, Y(4, 0).Value, Y(5, 0).Value, Y(6, 0).Value})
            Assert.Equal(26.645, Y(4, 1).Value)
            Dim X As DataGridView = f.DataGridView1
            Assert.Equal(79.463, X(2, 0).Value)
            ' Column 7 of the chosen table is 0 ºC, so it must equal the usual table's 0 ºC value.
            Assert.Equal(75.127, X(7, 0).Value)
            Assert.Equal(28.204, X(12, 1).Value)
            Assert.True(f.Button1.Visible And f.Button3.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub CopyUsualPutsUsualTableOnClipboard()
        Using f As Form1 = Open()
            EnterConformers(f, "0", "0.6")
            f.Button1.PerformClick()
            Assert.Equal(Row("Conformer #", "Energy (kcal/mole)", "% at 0 ºC", "% at 20 ºC", "% at 25 ºC", "% at 27 ºC", "% at 30 ºC") &
                         Row("1", "0", "75.127", "73.691", "73.355", "73.223", "73.027") &
                         Row("2", "0.6", "24.873", "26.309", "26.645", "26.777", "26.973"), Clipboard.GetText())
        End Using
    End Sub

    <Fact>
    Public Sub CopyChosenPutsChosenTableOnClipboard()
        Using f As Form1 = Open()
            ' Start 10, step 10, two points gives only +10 and +20 columns; the lower-energy
            ' second conformer dominates.
            Enter(f.TextBox2, "10")
            Enter(f.TextBox3, "10")
            Enter(f.TextBox4, "2")
            EnterConformers(f, "1", "0")
            f.Button3.PerformClick()
            Assert.Equal(Row("Conformer #", "Energy (kcal/mole)", "% at +10 ºC", "% at +20 ºC") &
                         Row("1", "1", "14.464", "15.231") & Row("2", "0", "85.536", "84.769"), Clipboard.GetText())
        End Using
    End Sub

    <Fact>
    Public Sub RestartReopensRangeAndRebuildsChosenColumns()
        Using f As Form1 = Open()
            EnterConformers(f, "0", "0.6")
            f.ButtonRestart.PerformClick()
            Assert.False(f.DataGridView1.Visible Or f.DataGridView2.Visible Or f.Button1.Visible Or f.Button3.Visible)
            Assert.True(f.GroupBox1.Enabled)

            Enter(f.TextBox2, "0")
            Enter(f.TextBox3, "5")
            Enter(f.TextBox4, "3")
            EnterConformers(f, "2")
            Assert.Equal({"Conformer #", "Energy (kcal/mole)", "% at  0 ºC", "% at +5 ºC", "% at +10 ºC"}, Headers(f.DataGridView1))
            ' With one conformer every percentage is 100; column 4 is +10 ºC.
            Assert.Equal(100.0, f.DataGridView1(4, 0).Value)
        End Using
    End Sub

    <Fact>
    Public Sub MorePointsThanDesignerColumnsAddsFilledColumns()
        Using f As Form1 = Open()
            ' Fourteen points from -50 by 10 reach +80, giving 16 columns; the expected headers
            ' past index 13 are added beyond the designer's columns, and the +80 percentages still
            ' sum to 100.
            Enter(f.TextBox4, "14")
            EnterConformers(f, "0", "0.6")
            Dim X As DataGridView = f.DataGridView1
            Assert.Equal(16, X.Columns.Count)
            Assert.Equal({"% at +60 ºC", "% at +70 ºC", "% at +80 ºC"}, Headers(X).Skip(13))
            Assert.Equal({70.161, 29.839}, {X(15, 0).Value, X(15, 1).Value})
        End Using
    End Sub

End Class
