Imports System.Reflection

''' <summary>
''' One test for each job of the program, driven through its own forms as the user drives them,
''' then the branches that the jobs rest on.
''' </summary>
Public Class Lavori

    ''' <summary>
    ''' Binding flags for non-public instance members, used to reach the application's protected
    ''' OnCreateMainForm and MainForm and the control's protected OnClick through reflection.
    ''' </summary>
    Private Const Nascosto = BindingFlags.NonPublic Or BindingFlags.Instance

    ''' <summary>Types the name and presses "Inizia".</summary>
    Private Shared Function Inizia(nome As String) As FrmPrincipale
        ' Uses the default instance that Esegui has just reset and shown on the test thread, so
        ' each test starts from the form's fresh state.
        Dim p = My.Forms.FrmPrincipale
        p.TxtNick.Text = nome
        ' PerformClick runs the Click handler synchronously, so the form's new state can be
        ' asserted as soon as this returns.
        p.Btninizia.PerformClick()
        Return p
    End Function

    ''' <summary>Presses a button that opens the colour dialog, as if the user picked the colour there.</summary>
    Private Shared Function Scegli(pulsante As Button, colore As Color) As Integer
        ' Premi answers the colour dialog with OK, so the dialog hands back the colour set here;
        ' it must be set before the press because the dialog is the form's own ColorDialog1.
        My.Forms.FrmPrincipale.ColorDialog1.Color = colore
        ' Returns how many modal windows were answered; a colour pick alone gives 1.
        Return Premi(pulsante)
    End Function

    <Fact>
    Sub AvvioApreLaFinestraPrincipale()
        Esegui(Sub()
                   Dim app = My.Application
                   ' OnCreateMainForm runs the program's own startup step. MainForm is then read
                   ' back to check that it holds the default FrmPrincipale instance.
                   app.GetType().GetMethod("OnCreateMainForm", Nascosto).Invoke(app, Nothing)
                   Dim p = My.Forms.FrmPrincipale
                   Assert.Same(p, app.GetType().GetProperty("MainForm", Nascosto).GetValue(app))
                   Assert.Equal("Nickname per MSN", p.Text)
                   Assert.NotNull(p.BackgroundImage)
                   Assert.NotNull(p.Btninizia.Image)
                   Assert.Equal("Inizia", p.Btninizia.Text)
                   Assert.True(p.Label1.Visible AndAlso p.TxtNick.Visible AndAlso p.PictureBox1.Visible)
                   ' Before a name is entered, the later groups and buttons must stay hidden; the
                   ' control name is the failure message, so it points at the one left visible.
                   For Each c As Control In {p.GroupBox1, p.GroupBox2, p.GroupBox3, p.GroupBox4, p.Button2, p.BtnAnnulla, p.BtnGrassetto}
                       Assert.False(c.Visible, c.Name)
                   Next
               End Sub)
    End Sub

    <Fact>
    Sub NomeVuotoMostraLErroreEPoiRidaLaFinestra()
        Esegui(Sub()
                   Dim p = My.Forms.FrmPrincipale
                   ' With the text box empty, the click returns while the error window is visible
                   ' and the main form is disabled; OK re-enables the form without opening the
                   ' first group.
                   p.Btninizia.PerformClick()
                   Assert.False(p.Enabled)
                   Assert.True(My.Forms.FrmErrore.Visible)
                   My.Forms.FrmErrore.BtnOk.PerformClick()
                   Assert.False(My.Forms.FrmErrore.Visible)
                   Assert.True(p.Enabled)
                   Assert.False(p.GroupBox1.Visible)

                   ' The same empty-name check applies to Button2 after the first step, and it
                   ' must keep GroupBox2 hidden.
                   Inizia("Ciao")
                   p.TxtNick.Text = ""
                   p.Button2.PerformClick()
                   Assert.False(p.Enabled)
                   Assert.True(My.Forms.FrmErrore.Visible)
                   Assert.False(p.GroupBox2.Visible)
               End Sub)
    End Sub

    <Fact>
    Sub IniziaDaLeNoveVersioniDelNome()
        Esegui(Sub()
                   Dim p = Inizia("Ciao 2")
                   ' Every expected value keeps " 2" unchanged while the letters are replaced; the
                   ' reversed version also reverses their order.
                   Assert.Equal("©ⓘⓐⓞ 2", p.txtball.Text)
                   Assert.Equal("ᑕᓰᗩᗝ 2", p.Txttechno.Text)
                   Assert.Equal("ciﾑo 2", p.txtegipt.Text)
                   Assert.Equal("ℭℑɑꝋ 2", p.txtoldo.Text)
                   Assert.Equal("¢ιασ 2", p.txtchanged.Text)
                   Assert.Equal("(!40 2", p.txthaxxor.Text)
                   Assert.Equal("©¡äö 2", p.Txthash.Text)
                   Assert.Equal("2 oɐıɔ", p.txtcontrario.Text)
                   Assert.Equal("CiAo 2", p.Txttruzz.Text)
                   Assert.Equal("Passo 1: Stile", p.Btninizia.Text)
                   For Each c As Control In {p.GroupBox1, p.Button2, p.Button3, p.Button4, p.BtnAnnulla, p.BtnGrassetto, p.BtnCorsivo, p.BtnSbarra, p.BtnSottolinea}
                       Assert.True(c.Visible, c.Name)
                   Next
               End Sub)
    End Sub

    <Fact>
    Sub UnoStileSceltoVaNelNickname()
        Esegui(Sub()
                   Dim p = Inizia("Ciao")
                   ' Checking a style copies that version of the name into TxtNick2 and moves from
                   ' the style group to the decoration group.
                   p.CheckBox6.Checked = True
                   Assert.Equal(p.Txttechno.Text, p.TxtNick2.Text)
                   Assert.True(p.GroupBox2.Visible AndAlso p.TxtNick2.Visible)
                   Assert.False(p.GroupBox1.Visible)

                   ' The style boxes act as a single choice: checking another unchecks the
                   ' previous one and replaces the name.
                   p.CheckBox3.Checked = True
                   Assert.False(p.CheckBox6.Checked)
                   Assert.Equal(p.txtoldo.Text, p.TxtNick2.Text)
                   p.Button4.PerformClick()
                   Assert.Equal("ℭℑɑꝋ", p.TxtCodice.Text)

                   ' Unchecking the style and pressing Button2 brings back the plain name and
                   ' keeps the decoration group open.
                   p.CheckBox3.Checked = False
                   p.Button2.PerformClick()
                   Assert.Equal("Ciao", p.TxtNick2.Text)
                   Assert.True(p.GroupBox2.Visible)
               End Sub)
    End Sub

    <Fact>
    Sub LeDecorazioniStannoAiLatiDelNomeTranneLaPrima()
        Esegui(Sub()
                   Dim p = Inizia("Ciao")
                   p.Button2.PerformClick()
                   ' Index 0 adds nothing, as the later reset to 0 shows, so index 1 is the first
                   ' real decoration; its text builds the expected nickname.
                   Dim sinistra = p.LstCrc1.Items(1).ToString()
                   Dim destra = p.LstCrc2.Items(1).ToString()
                   p.LstCrc1.SelectedIndex = 1
                   Assert.Equal(sinistra & "Ciao", p.TxtNick2.Text)
                   p.LstCrc2.SelectedIndex = 1
                   Assert.Equal(sinistra & "Ciao" & destra, p.TxtNick2.Text)
                   p.LstCrc1.SelectedIndex = 0
                   Assert.Equal("Ciao" & destra, p.TxtNick2.Text)
                   p.LstCrc2.SelectedIndex = 0
                   Assert.Equal("Ciao", p.TxtNick2.Text)
                   ' Both lists hold 102 items, counting the first one, which adds nothing.
                   Assert.Equal(102, p.LstCrc1.Items.Count)
                   Assert.Equal(102, p.LstCrc2.Items.Count)
               End Sub)
    End Sub

    <Fact>
    Sub GrassettoCorsivoSbarratoSottolineatoSiAlternano()
        Esegui(Sub()
                   Dim p = Inizia("Ciao")
                   p.Button3.PerformClick()
                   ' Each format button toggles. One press turns it pink, a second turns it white
                   ' again, so the loop leaves all four off before the next button.
                   For Each b In {p.BtnGrassetto, p.BtnCorsivo, p.BtnSbarra, p.BtnSottolinea}
                       b.PerformClick()
                       Assert.Equal(Color.Pink, b.BackColor)
                       b.PerformClick()
                       Assert.Equal(Color.White, b.BackColor)
                   Next
               End Sub)
    End Sub

    <Fact>
    Sub ColoreESfumaturaDannoILoroCodici()
        Esegui(Sub()
                   Dim p = Inizia("Ciao")
                   p.Button3.PerformClick()
                   p.BtnColorato.PerformClick()
                   Assert.True(p.GrbColore.Visible)
                   ' Returns 1 because exactly one modal window, the colour dialog, was closed.
                   Assert.Equal(1, Scegli(p.BtnScegliCol, Color.Red))
                   Assert.Equal(p.ColorDialog1.Color, p.Lblcolore.BackColor)
                   ' Color.Red is FF, 00, 00, which gives the hex in the opening tag; the closing
                   ' tag carries no colour.
                   Assert.Equal("[c=#FF0000]", p.Txtcol1.Text)
                   Assert.Equal("[/c]", p.Txtcol2.Text)

                   ' Switching to the gradient hides the single-colour group and empties its
                   ' opening tag.
                   p.BtnSfumato.PerformClick()
                   Assert.True(p.GrbSfuma.Visible)
                   Assert.False(p.GrbColore.Visible)
                   Assert.Equal("", p.Txtcol1.Text)
                   ' Button5 sets the start colour and Button1 the end colour: blue 0000FF goes
                   ' into the opening tag and lime 00FF00 into the closing one.
                   Scegli(p.Button5, Color.Blue)
                   Scegli(p.Button1, Color.Lime)
                   Assert.Equal("[c=#0000FF]", p.TxtSfuma1.Text)
                   Assert.Equal("[/c=#00FF00]", p.TxtSfuma2.Text)

                   ' A second press turns the gradient off, clears both tags and sets the start
                   ' swatch back to Transparent.
                   p.BtnSfumato.PerformClick()
                   Assert.False(p.GrbSfuma.Visible)
                   Assert.Equal("", p.TxtSfuma1.Text & p.TxtSfuma2.Text)
                   Assert.Equal(Color.Transparent, p.Lblsfuma1.BackColor)
               End Sub)
    End Sub

    <Fact>
    Sub IlRisultatoDaCodiceMsnEHtml()
        Esegui(Sub()
                   Dim p = Inizia("Ciao")
                   p.Button3.PerformClick()
                   ' All five choices are pressed to check the nesting order. Colour is outermost,
                   ' then underline, strike, bold and italic, in both the code and the HTML.
                   For Each b In {p.BtnGrassetto, p.BtnCorsivo, p.BtnSbarra, p.BtnSottolinea, p.BtnColorato}
                       b.PerformClick()
                   Next
                   Scegli(p.BtnScegliCol, Color.Red)
                   ' No modal window opens when a plain colour is built, unlike the gradient case.
                   Assert.Equal(0, Premi(p.Button4))
                   Assert.True(p.GroupBox4.Visible)
                   Assert.Equal("[c=#FF0000][u][s][b][i]Ciao[/i][/b][/s][/u][/c]", p.TxtCodice.Text)
                   Assert.Equal("<font color=""#FF0000""><U><STRIKE><B><I>Ciao</I></B></STRIKE></U></font>", p.html.Text)
               End Sub)
    End Sub

    <Fact>
    Sub LaSfumaturaAvverteCheNonCEAnteprima()
        Esegui(Sub()
                   Dim p = Inizia("Ciao")
                   p.Button3.PerformClick()
                   p.BtnSfumato.PerformClick()
                   Scegli(p.Button5, Color.Blue)
                   Scegli(p.Button1, Color.Lime)
                   ' With a gradient, building the result opens one modal warning, and the HTML
                   ' keeps only the plain name.
                   Assert.Equal(1, Premi(p.Button4))
                   Assert.Equal("[c=#0000FF]Ciao[/c=#00FF00]", p.TxtCodice.Text)
                   Assert.Equal("Ciao", p.html.Text)
               End Sub)
    End Sub

    <Fact>
    Sub IlColoreToltoNonEntraNelCodiceERimessoSiChiude()
        Esegui(Sub()
                   Dim p = Inizia("Ciao")
                   p.Button3.PerformClick()
                   p.BtnColorato.PerformClick()
                   Scegli(p.BtnScegliCol, Color.Red)
                   ' A second press of BtnColorato removes the chosen colour, so both tags are
                   ' empty and the code is just the name.
                   p.BtnColorato.PerformClick()
                   Assert.Equal("", p.Txtcol1.Text & p.Txtcol2.Text)
                   p.Button4.PerformClick()
                   Assert.Equal("Ciao", p.TxtCodice.Text)

                   ' Reopening the step and choosing the colour again brings the tags back.
                   p.Button3.PerformClick()
                   p.BtnColorato.PerformClick()
                   Scegli(p.BtnScegliCol, Color.Red)
                   p.Button4.PerformClick()
                   Assert.Equal("[c=#FF0000]Ciao[/c]", p.TxtCodice.Text)
               End Sub)
    End Sub

    <Fact>
    Sub AnnullaChiedeConfermaEPoiRicominciaOLasciaTutto()
        Esegui(Sub()
                   Dim p = Inizia("Ciao")
                   ' BtnAnnulla opens FrmAttenzione. Its Button1 keeps the work and its BtnOk
                   ' discards it.
                   Dim a = My.Forms.FrmAttenzione
                   p.BtnGrassetto.PerformClick()
                   p.BtnAnnulla.PerformClick()
                   Assert.True(a.Visible)
                   Assert.False(p.Enabled)
                   a.Button1.PerformClick()
                   Assert.False(a.Visible)
                   Assert.True(p.Enabled)
                   Assert.Equal("Ciao", p.TxtNick.Text)
                   Assert.True(p.GroupBox1.Visible)

                   p.BtnAnnulla.PerformClick()
                   ' BtnOk resets everything: the name is cleared, the Inizia label returns, the
                   ' bold marker turns white and the later controls are hidden, as at startup.
                   a.BtnOk.PerformClick()
                   Assert.True(p.Enabled)
                   Assert.Equal("", p.TxtNick.Text)
                   Assert.Equal("Inizia", p.Btninizia.Text)
                   Assert.Equal(Color.White, p.BtnGrassetto.BackColor)
                   For Each c As Control In {p.GroupBox1, p.Button2, p.Button3, p.Button4, p.BtnGrassetto}
                       Assert.False(c.Visible, c.Name)
                   Next
               End Sub)
    End Sub

    <Fact>
    Sub LIconaInfoApreLeInformazioni()
        Esegui(Sub()
                   Dim p = My.Forms.FrmPrincipale
                   ' PictureBox has no PerformClick, so the protected OnClick is invoked to raise
                   ' its Click event as a user click would.
                   GetType(Control).GetMethod("OnClick", Nascosto).Invoke(p.PictureBox1, {EventArgs.Empty})
                   Assert.True(My.Forms.FrmInfo.Visible)
               End Sub)
    End Sub

End Class
