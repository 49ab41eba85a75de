' Each test drives Form1 as the program does: shown, inputs typed, Rechnen pressed.
' The text is typed with a decimal comma, so the tests read it under de-DE.
Public Class Form1Tests

    Private Shared Function Rechne(f As String, l As String, d As String, h As String) As Form1
        ' The culture is set on each call so that "3,69" is read and the results are written with
        ' a decimal comma on any machine.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("de-DE")
        Dim form As New Form1()
        ' The form is shown before typing so that its button is visible and enabled, which
        ' PerformClick needs before it raises Click. The caller owns the returned form and
        ' disposes it through Using.
        form.Show()
        form.fBox.Text = f
        form.lBox.Text = l
        form.dBox.Text = d
        form.hBox.Text = h
        form.rechnenButton.PerformClick()
        Return form
    End Function

    ' Closes the warning that Rechnen shows, so that PerformClick returns.
    Private Shared Sub MeldungSchliessen()
        ' A Windows Forms timer ticks through the message loop that the modal warning runs, so the
        ' tick fires while PerformClick is still blocked. It must therefore be started before
        ' Rechne.
        Dim uhr As New Windows.Forms.Timer() With {.Interval = 200}
        AddHandler uhr.Tick, Sub()
                                 For Each offen As Windows.Forms.Form In Windows.Forms.Application.OpenForms
                                     ' Any open form other than Form1 is taken to be the warning.
                                     ' The timer stops after closing the first one.
                                     If Not TypeOf offen Is Form1 Then
                                         uhr.Stop()
                                         offen.Close()
                                         Exit For
                                     End If
                                 Next
                             End Sub
        uhr.Start()
    End Sub

    <Fact>
    Public Sub RechnenMitVorgabewertenZeigtSpule()
        ' A length of 3 is short of a quarter wave, so a coil in µH is shown and the pF field
        ' stays hidden.
        Using form = Rechne("3,69", "3", "10", "0")
            Assert.Equal("81,301", form.wlBox.Text)
            Assert.Equal("300", form.slgBox.Text)
            Assert.Equal("0,986", form.vkBox.Text)
            Assert.Equal("0,87", form.rsBox.Text)
            Assert.Equal("3,37", form.rfBox.Text)
            Assert.Equal("14,84", form.swrBox.Text)
            Assert.Equal("3,708", form.foBox.Text)
            Assert.Equal("63,12", form.uHBox.Text)
            Assert.True(form.uHBox.Visible)
            Assert.False(form.pfBox.Visible)
            Assert.StartsWith("Die Antenne ist kürzerl als 1 * Lambda /4", form.meldeLabel.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LangerStrahlerZeigtKapazitaet()
        ' A length of 30 is longer than a quarter wave, so capacitance replaces the coil fields.
        Using form = Rechne("3,69", "30", "10", "0")
            Assert.True(form.pfBox.Visible)
            Assert.True(form.pfLabel.Visible)
            Assert.False(form.uHBox.Visible)
            Assert.False(form.vlLabel.Visible)
            Assert.NotEqual("", form.pfBox.Text)
            Assert.Equal("Die Antenne ist 1 * größer als Lambda/4 und muss kapazitiv verkürzt werden", form.meldeLabel.Text)
        End Using
    End Sub

    <Fact>
    Public Sub HalbwellenStrahlerBehaeltWarnung()
        Using form = Rechne("3,69", "40", "10", "0")
            Assert.StartsWith("Hochohmiger Lambda/2-Typ", form.meldeLabel.Text)
        End Using
    End Sub

    <Fact>
    Public Sub FehleingabeBrichtRechnungAb()
        ' Each bad input opens a warning and aborts the calculation, so the output fields stay
        ' empty.
        MeldungSchliessen()
        Using form = Rechne("", "3", "10", "0")
            Assert.Equal("", form.wlBox.Text)
        End Using
        MeldungSchliessen()
        Using form = Rechne("3,69", "3", "2000", "0")
            Assert.Equal("", form.vkBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SpuleInHoeheH()
        ' Raising h from 0 to 1 changes the coil from 63,12 to 73.
        Using form = Rechne("3,69", "3", "10", "1")
            Assert.Equal("73", form.uHBox.Text)
            Assert.True(form.uHBox.Visible)
        End Using
    End Sub

End Class
