
''' <summary>
''' Showing the unit's configuration and live values, storing a name, saving and opening a .par
''' file, and Abort.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartShowsTheUnitsWholeConfiguration()
        Dim m As Byte() = DistinctMemory()

        Using unit As New StandInUnit("/dev/ttyUSB70", m)
            Dim f As Form1 = Connect(unit)
            For k As Integer = 0 To 12
                For n As Integer = 0 To 11
                    ' Each byte is its combo's index, and (k + n) Mod items(k) varies them across
                    ' outputs, so a combo read from the wrong output fails; array 2, A4 holds (2 +
                    ' 3) Mod 12 = 5.
                    Assert.True(m(2 + 12 * k + n) = Combo(f, k, n).SelectedIndex, $"array {k}, A{n + 1}")
                Next
            Next
            Assert.Equal(2, f.ComboBox157.SelectedIndex)
            Assert.True(f.CheckBox1.Checked)
            Assert.StartsWith("Heli 1", f.TextBox2.Text)

            ' A1 blinks: its blink times show, A2's bulb times.
            Assert.True(Combo(f, 9, 0).Visible And Combo(f, 10, 0).Visible)
            Assert.False(Combo(f, 6, 0).Visible Or Combo(f, 8, 0).Visible)
            ' A2's type is (11 + 1) Mod 5 = 2, so its arrays 6 and 8 show and 9 and 10 hide.
            Assert.True(Combo(f, 6, 1).Visible And Combo(f, 8, 1).Visible)
            Assert.False(Combo(f, 9, 1).Visible Or Combo(f, 10, 1).Visible)

            ' A11 in Afterburner 1 shows its bar in place of Intensity and Source; A12 does not.
            Assert.True(f.TrackBar1.Visible And f.Label18.Visible)
            ' Offset 160 holds 35, tenths of a volt shown as 3.5V; ToString follows the current
            ' culture's decimal mark.
            Assert.Equal(35, f.TrackBar1.Value)
            Assert.Equal(3.5.ToString() & "V", f.Label18.Text)
            Assert.False(Combo(f, 4, 10).Visible Or Combo(f, 12, 10).Visible)
            Assert.False(f.TrackBar2.Visible Or f.Label20.Visible)
            Assert.True(Combo(f, 4, 11).Visible And Combo(f, 12, 11).Visible)
        End Using
    End Sub

    <Fact>
    Public Sub LiveValuesShowInTheInfoBox()
        Using unit As New StandInUnit("/dev/ttyUSB70", Nothing, "rc1=1500 rc2=1000 temp=250 batt=74")
            Dim f As Form1 = Connect(unit)
            Assert.Equal("1500", f.Label22.Text)
            Assert.Equal("1000", f.Label23.Text)
            Assert.Equal("25°C", f.Label16.Text)
            Assert.Equal(7.4.ToString() & "V", f.Label15.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ClickingTheNameBoxStoresTheTypedName()
        Using unit As New StandInUnit("/dev/ttyUSB70", DistinctMemory())
            Dim f As Form1 = Connect(unit)
            f.TextBox2.Text = "Night"
            Raise(f.GroupBox13, "OnClick")
            ' Six bytes are read so the zero after "Night" shows that the "1" of "Heli 1" at
            ' offset 167 was overwritten.
            WaitFor(Function() Text.Encoding.ASCII.GetString(unit.Memory(), 162, 6) = "Night" & Chr(0))
        End Using
    End Sub

    <Fact>
    Public Sub SaveAsWritesTheUnitsConfigurationToTheChosenFile()
        Dim saved As String = Path.Combine(Path.GetTempPath(), "saved.par")

        File.Delete(saved)
        Using unit As New StandInUnit("/dev/ttyUSB70", DistinctMemory())
            Dim f As Form1 = Connect(unit)
            ' Array 12 of A1 goes from (12 + 0) Mod 3 = 0 to 2, so the saved file must hold a
            ' change made after start.
            Combo(f, 12, 0).SelectedIndex = 2
            WaitFor(Function() unit.Memory()(2 + 12 * 12) = 2)
            ' The file is chosen while a live-value reply is still awaited.
            OnDialog(f, Sub(d)
                            ' WaitFor calls DoEvents, so the form's timers and serial replies keep
                            ' running while the dialog handler waits.
                            WaitFor(Function() f.Timer2.Enabled And f.Timer2.Interval = 150)
                            ChooseFile(d, saved)
                        End Sub)
            f.SaveAsToolStripMenuItem.PerformClick()
            WaitFor(Function() ReadPar(saved) IsNot Nothing)
            Assert.Equal(unit.Memory(), ReadPar(saved))
        End Using
    End Sub

    <Fact>
    Public Sub OpenSendsTheFileToTheUnitAndShowsIt()
        Dim opened As String = Path.Combine(Path.GetTempPath(), "opened.par")
        Dim m As Byte() = DistinctMemory()

        m(0) = 3
        m(2 + 12 * 11 + 2) = 3
        Text.Encoding.ASCII.GetBytes("Other").CopyTo(m, 162)
        WritePar(opened, m)
        Using unit As New StandInUnit("/dev/ttyUSB70", DistinctMemory())
            Dim f As Form1 = Connect(unit)
            OnDialog(f, Sub(d) ChooseFile(d, opened))
            f.OpenToolStripMenuItem.PerformClick()
            WaitFor(Function() m.SequenceEqual(If(unit.Memory(), {})) And f.TextBox2.Text.StartsWith("Other"))
            Assert.Equal(3, f.ComboBox157.SelectedIndex)
            Assert.Equal(3, Combo(f, 11, 2).SelectedIndex)
        End Using
    End Sub

    <Fact>
    Public Sub EscapeAbortsTheProgram()
        ' The built program runs under mono as its own process, whose exit is awaited.
        Using program As Process = Process.Start(New ProcessStartInfo("mono", StandInUnit.Root & "/src/bin/Debug/net48/LCUProgToolv2.exe") With {.UseShellExecute = False})
            Process.Start("xdotool", "search --sync --name LCUpro windowfocus --sync key Escape").WaitForExit()
            Dim ended As Boolean = program.WaitForExit(10000)

            ' A program still running after 10 seconds is killed so it does not outlive the test.
            If Not ended Then program.Kill()
            Assert.True(ended, "the program still runs")
        End Using
    End Sub

End Class
