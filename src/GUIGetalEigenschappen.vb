Public Class GUIGetalEigenschappen



    Private Sub GUIGetalEigenschappen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' AutoCheck False stops a user click from toggling these boxes, so only the code below
        ' sets them.
        perfectgetal.AutoCheck = False
        even.AutoCheck = False
        oneven.AutoCheck = False
        priemgetal.AutoCheck = False
        geluksgetal.AutoCheck = False
        Toon.Enabled = False               'Disable "Toon" Button bij opstarten
    End Sub

    '******************************
    'Naar aanleiding van een klik op "Toon" button: output weergeven
    'als getal geen "getal" is, error message laten zien en defaults terug terugzetten
    '******************************

    Private Sub Toon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Toon.Click

        Try
            ' Convert.ToInt32 throws on non-numeric text and on values outside the Int32 range;
            ' any exception in this Try, including from Getal, ends in the reset below.
            Dim waarde As Integer = Convert.ToInt32(Txtinvoer.Text)
            Dim Nummer As Getal  'maak object "getal" met constructor "getal(ingetypte waarde)" staat in methodes "getal"
            Nummer = New Getal(waarde)

            ' Even and oneven are always set to opposite values.
            If Nummer.isEven Then
                even.Checked = True
                oneven.Checked = False
            Else
                even.Checked = False
                oneven.Checked = True


            End If


            If Nummer.isGeluksGetal = True Then
                geluksgetal.Checked = True
            Else
                geluksgetal.Checked = False


            End If

            If Nummer.isPerfectGetal = True Then
                perfectgetal.Checked = True
            Else
                perfectgetal.Checked = False


            End If

            If Nummer.isPriemGetal = True Then
                priemgetal.Checked = True
            Else
                priemgetal.Checked = False


            End If

        Catch ex As Exception
            MessageBox.Show("Ingetypte tekst stelt geen getal voor!", "Fout", MessageBoxButtons.OK, MessageBoxIcon.Error) '** if not integer value
            ' Clearing the text raises TextChanged, which disables Toon again.
            Txtinvoer.Text = ""
            priemgetal.Checked = False
            perfectgetal.Checked = False
            even.Checked = False
            oneven.Checked = False
            geluksgetal.Checked = False
            Txtinvoer.Focus()
        End Try


    End Sub



    Private Sub Txtinvoer_KeyUP(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txtinvoer.KeyUp   'Keyboard key "RETURN" werkt theoretisch ook als klick op de knop: EVENT HANDLES
        If e.KeyCode = Keys.Return Then
            ' PerformClick does nothing while Toon is disabled, so Return in an empty box is
            ' ignored.
            Toon.PerformClick()
        End If
    End Sub

    '******************************
    'disable of enable Toon button indien inputvak leeg is
    '******************************
    Private Sub Txtinvoer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txtinvoer.TextChanged
        ' Text of only spaces still enables Toon; parsing it then fails and the form resets.
        If Txtinvoer.Text <> "" Then
            Toon.Enabled = True
        Else : Toon.Enabled = False
        End If



    End Sub

    Private Sub checkbox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles even.Click, oneven.Click, priemgetal.Click, perfectgetal.Click, geluksgetal.Click
    End Sub


End Class
