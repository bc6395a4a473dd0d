''' <summary>The port chosen in the COM list is the one the program talks to.</summary>
Public Class PortTests

    <Fact>
    Public Sub ChoosingAnotherPortShowsItsUnit()
        Dim m As Byte() = DistinctMemory()

        ' Battery 3, the name "Second" and rc1 1900 set the second unit apart from the first,
        ' which keeps DistinctMemory and rc1 1100.
        m(0) = 3
        Text.Encoding.ASCII.GetBytes("Second").CopyTo(m, 162)
        Using first As New StandInUnit("/dev/ttyUSB71", DistinctMemory(), "rc1=1100"), second As New StandInUnit("/dev/ttyUSB72", m, "rc1=1900")
            Dim f As Form1 = Connect(first)

            Assert.Equal("1100", f.Label22.Text)
            f.COM.SelectedItem = second.Link
            WaitFor(Function() f.TextBox2.Text.StartsWith("Second") And f.Label22.Text = "1900")
            Assert.Equal(3, f.ComboBox157.SelectedIndex)
            Assert.Equal(second.Link, f.Label14.Text)
        End Using
    End Sub

    <Fact>
    Public Sub APortThatFailsToOpenSaysSoAndAnotherCanBeChosen()
        Using unit As New StandInUnit("/dev/ttyUSB70", DistinctMemory())
            ' A link to /dev/null shows up as a port but is no terminal; the test expects opening
            ' it to fail.
            File.Delete("/dev/ttyUSB73")
            Process.Start("ln", "-s /dev/null /dev/ttyUSB73").WaitForExit()
            Try
                Dim f As Form1 = Connect(unit)

                f.COM.SelectedItem = "/dev/ttyUSB73"
                Assert.Equal("No Port available", f.Label12.Text)
                ' Label15 is cleared so the wait below passes only on a battery value read after
                ' switching back.
                f.Label15.Text = ""
                f.COM.SelectedItem = unit.Link
                WaitFor(Function() f.Label15.Text <> "")
            Finally
                ' The link is removed even when an assert fails.
                File.Delete("/dev/ttyUSB73")
            End Try
        End Using
    End Sub

End Class
