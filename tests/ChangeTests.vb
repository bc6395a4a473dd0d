''' <summary>Each change on the screen is written to its own offset in the unit.</summary>
Public Class ChangeTests

    <Fact>
    Public Sub ChangesInTwoColumnsAndRowsLandAtTheirOwnOffsets()
        Dim m As Byte() = DistinctMemory()

        Using unit As New StandInUnit("/dev/ttyUSB70", m)
            Dim f As Form1 = Connect(unit)

            Combo(f, 3, 2).SelectedIndex = 11
            WaitFor(Function() unit.Memory()(2 + 12 * 3 + 2) = 11)
            ' As a user's next click comes, after the echo: SeparateData drops what is queued then.
            Pause(0.5)
            Combo(f, 4, 0).SelectedIndex = 1
            WaitFor(Function() unit.Memory()(2 + 12 * 4 + 0) = 1)

            m(2 + 12 * 3 + 2) = 11
            m(2 + 12 * 4 + 0) = 1
            Assert.Equal(m, unit.Memory())
            ' The echo of offset 50 stays with A1's Intensity and leaves the battery at offset 0.
            Pause(0.5)
            Assert.Equal(2, f.ComboBox157.SelectedIndex)
            Assert.Equal(1, Combo(f, 4, 0).SelectedIndex)
        End Using
    End Sub

    <Fact>
    Public Sub BatteryAndHeliModeLandAtZeroAndOne()
        Using unit As New StandInUnit("/dev/ttyUSB70", DistinctMemory())
            Dim f As Form1 = Connect(unit)

            f.ComboBox157.SelectedIndex = 1
            WaitFor(Function() unit.Memory()(0) = 1)
            Pause(0.5)
            f.CheckBox1.Checked = False
            WaitFor(Function() unit.Memory()(1) = 0)
        End Using
    End Sub

    <Fact>
    Public Sub MovingTheThresholdBarStoresItsVolts()
        Using unit As New StandInUnit("/dev/ttyUSB70", DistinctMemory())
            Dim f As Form1 = Connect(unit)

            f.TrackBar1.Value = 47
            Raise(f.TrackBar1, "OnScroll")
            WaitFor(Function() unit.Memory()(160) = 47)
            Assert.Equal(4.7.ToString() & "V", f.Label18.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ATypeChangeSwitchesItsRow()
        Using unit As New StandInUnit("/dev/ttyUSB70", DistinctMemory())
            Dim f As Form1 = Connect(unit)

            ' A2 turns from Bulb Simulation to Blinking Light: its blink times show.
            Combo(f, 11, 1).SelectedIndex = 1
            WaitFor(Function() Combo(f, 9, 1).Visible And Combo(f, 10, 1).Visible)
            Assert.False(Combo(f, 6, 1).Visible Or Combo(f, 8, 1).Visible)

            ' A12 turns to Afterburner 2: its bar shows in place of Intensity and Source.
            Combo(f, 11, 11).SelectedIndex = 5
            WaitFor(Function() f.TrackBar2.Visible And f.Label20.Visible)
            Assert.Equal(4.2.ToString() & "V", f.Label20.Text)
            Assert.False(Combo(f, 4, 11).Visible Or Combo(f, 12, 11).Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ReadingTheConfigurationAtStartWritesNothingBack()
        Using unit As New StandInUnit("/dev/ttyUSB70", Nothing)
            Dim f As Form1 = Connect(unit)

            Pause(1)
            Assert.False(File.Exists(unit.ParFile), "the unit was written to")
        End Using
    End Sub

End Class
