''' <summary>The RC set-point buttons, the Test boxes and the Info menu.</summary>
Public Class ButtonTests

    <Fact>
    Public Sub SetPointButtonsTakeTheOutputsRcPosition()
        Dim m As Byte() = DistinctMemory()

        m(2 + 12 * 12 + 0) = 1
        m(2 + 12 * 12 + 1) = 2
        Using unit As New StandInUnit("/dev/ttyUSB70", m, "rc1=1500 rc2=65535")
            Dim f As Form1 = Connect(unit)

            ' A1's On button on RC1: the unit keeps 1500 \ 256 = 5, shown as 6 * 256 + 5.
            f.Button1.PerformClick()
            WaitFor(Function() f.Button1.Text = "1541")
            ' A2's Off button on RC2: 65535 \ 256 = 255, shown as 256 * 256 + 255.
            f.Button4.PerformClick()
            WaitFor(Function() f.Button4.Text = "65791")
            ' Button4's reply repeats set points 9 to 33, so A1's value must come through it
            ' unchanged.
            Assert.Equal("1541", f.Button1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ATestBoxSwitchesItsOutputOnAndOff()
        Using unit As New StandInUnit("/dev/ttyUSB70", DistinctMemory())
            Dim f As Form1 = Connect(unit)

            f.CheckBox4.Checked = True
            WaitFor(Function() unit.Says("A3 on"))
            f.CheckBox4.Checked = False
            WaitFor(Function() unit.Says("A3 off"))
        End Using
    End Sub

    <Fact>
    Public Sub InfoShowsTheTitle()
        Dim title As String = Nothing

        Using unit As New StandInUnit("/dev/ttyUSB70", DistinctMemory())
            Dim f As Form1 = Connect(unit)

            ' The handler is armed before the click, since a modal dialog holds PerformClick until
            ' it is closed.
            OnDialog(f, Sub(d)
                            title = d.Text
                            d.Close()
                        End Sub)
            f.InfoToolStripMenuItem.PerformClick()
            Assert.Equal(f.Text, title)
        End Using
    End Sub

End Class
