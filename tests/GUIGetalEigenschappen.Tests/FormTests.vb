'Drijft het echte formulier zoals het programma het doet: maken, tonen (Load loopt), typen, klikken.
Public Class FormTests

    ''' <summary>
    ''' Show makes the form visible, so its Load handler runs before any assertion, just as when the
    ''' program starts.
    ''' </summary>
    Private Shared Function Getoond() As GUIGetalEigenschappen
        Dim form As New GUIGetalEigenschappen()
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' The boxes are listed in a fixed order, and Aangevinkt follows it, so expected strings such
    ''' as "even,perfectgetal" depend on this order.
    ''' </summary>
    Private Shared Function Vakjes(ByVal form As GUIGetalEigenschappen) As CheckBox()
        Return {form.even, form.oneven, form.priemgetal, form.perfectgetal, form.geluksgetal}
    End Function

    ''' <summary>
    ''' Joins the names of the checked boxes with commas, giving an empty string when none is
    ''' checked.
    ''' </summary>
    Private Shared Function Aangevinkt(ByVal form As GUIGetalEigenschappen) As String
        Dim namen As New List(Of String)
        For Each box As CheckBox In Vakjes(form)
            If box.Checked Then namen.Add(box.Name)
        Next
        Return String.Join(",", namen)
    End Function

    ''' <summary>
    ''' Finds a protected On... method by name through reflection and invokes it, so the control
    ''' raises its event as if the user had acted.
    ''' </summary>
    Private Shared Sub Beschermd(ByVal control As Control, ByVal methode As String, ByVal e As EventArgs)
        control.GetType().GetMethod(methode, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {e})
    End Sub

    <Fact>
    Public Sub Start_LeegFormulierMetUitgeschakeldeKnop()
        Using form = Getoond()
            Assert.Equal("", form.Txtinvoer.Text)
            Assert.False(form.Toon.Enabled)
            Assert.Equal("", Aangevinkt(form))
        End Using
    End Sub

    <Fact>
    Public Sub Knop_VolgtHetInvoervak()
        Using form = Getoond()
            form.Txtinvoer.Text = "5"
            Assert.True(form.Toon.Enabled)
            form.Txtinvoer.Text = ""
            Assert.False(form.Toon.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Toon_VinktDeEigenschappenAan()
        Using form = Getoond()
            form.Txtinvoer.Text = "28"
            form.Toon.PerformClick()
            ' 28 is even and perfect (1+2+4+7+14 = 28) but not prime, and isGeluksGetal rejects
            ' every even number.
            Assert.Equal("even,perfectgetal", Aangevinkt(form))
            form.Txtinvoer.Text = "7"
            form.Toon.PerformClick()
            ' The second click must also clear the boxes left over from 28.
            Assert.Equal("oneven,priemgetal,geluksgetal", Aangevinkt(form))
        End Using
    End Sub

    <Fact>
    Public Sub Return_WerktAlsKlik()
        Using form = Getoond()
            form.Txtinvoer.Text = "7"
            ' Releasing Return in the input box must have the same effect as clicking the button.
            Beschermd(form.Txtinvoer, "OnKeyUp", New KeyEventArgs(Keys.Return))
            Assert.Equal("oneven,priemgetal,geluksgetal", Aangevinkt(form))
        End Using
    End Sub

    <Fact>
    Public Sub GeenGetal_FoutmeldingEnHerstel()
        Using form = Getoond()
            ' "abc" does not parse, and "2147483648" is one more than Integer.MaxValue.
            For Each invoer In {"abc", "2147483648"}
                ' The boxes are filled first, so the test can see that the error clears them.
                form.Txtinvoer.Text = "28"
                form.Toon.PerformClick()
                form.Txtinvoer.Text = invoer
                Dim melding As String = Nothing
                ' PerformClick blocks while the message window is open; the timer ticks inside
                ' that window's loop, reads its non-public msgbox_text field and closes it, so the
                ' click can return.
                Dim timer As New Timer With {.Interval = 100}
                AddHandler timer.Tick,
                    Sub()
                        For Each venster In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot form).ToList()
                            melding = venster.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(venster)
                            venster.Close()
                        Next
                    End Sub
                timer.Start()
                form.Toon.PerformClick()
                timer.Dispose()
                Assert.Equal("Ingetypte tekst stelt geen getal voor!", melding)
                Assert.Equal("", form.Txtinvoer.Text)
                Assert.Equal("", Aangevinkt(form))
                Assert.False(form.Toon.Enabled)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub KlikOpVakje_VinktNietsAan()
        Using form = Getoond()
            For Each box As CheckBox In Vakjes(form)
                ' Clicking a box directly must not leave it checked.
                Beschermd(box, "OnClick", EventArgs.Empty)
            Next
            Assert.Equal("", Aangevinkt(form))
        End Using
    End Sub

End Class
