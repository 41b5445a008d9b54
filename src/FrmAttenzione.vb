''' <summary>
''' Resets the main form to its starting state or returns to it unchanged, acting directly on the
''' default FrmPrincipale instance. BtnOk moves and hides the group boxes, clears the nick, code and
''' shade text boxes, restores label, button and Inizia colors and layout, and hides the extra and
''' formatting buttons. Button1 skips the reset. Both end by hiding this dialog, re-enabling the
''' main form and focusing TxtNick.
''' </summary>
Public Class FrmAttenzione

    Private Sub BtnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOk.Click
        'Riposizionamento dei Comandi 
        FrmPrincipale.GroupBox1.Location = New Point(48, 221)
        ' The three boxes share one point, so whichever is shown later appears in the same spot;
        ' GroupBox4 is hidden but not moved.
        FrmPrincipale.GroupBox2.Location = New Point(48, 221)
        FrmPrincipale.GroupBox3.Location = New Point(48, 221)

        FrmPrincipale.GroupBox4.Visible = False
        FrmPrincipale.GroupBox1.Visible = False
        FrmPrincipale.GroupBox3.Visible = False
        FrmPrincipale.GroupBox2.Visible = False

        ' TxtNick is re-enabled and placed back beside Label1 so nick entry becomes the visible
        ' first step again.
        FrmPrincipale.TxtNick.Enabled = True
        FrmPrincipale.Label1.Location = New Point(42, 111)
        FrmPrincipale.Label1.Visible = True
        FrmPrincipale.TxtNick.Location = New Point(159, 138)
        FrmPrincipale.TxtNick.Text = ""
        FrmPrincipale.TxtNick2.Text = ""
        FrmPrincipale.varb.Text = ""

        'TextBox minuscolo apposito per prelevare il valore da mettere nella Label del Nick

        FrmPrincipale.Txtcol1.Text = ""
        FrmPrincipale.Txtcol2.Text = ""
        FrmPrincipale.TxtSfuma1.Text = ""
        FrmPrincipale.TxtSfuma2.Text = "" 'Pulisce le Txt dei codici e delle sfumature

        'Riattivazione coppia Lbl colorate, i colori Transparent sono DEFAULT
        FrmPrincipale.Lblcolore.BackColor = Color.Transparent
        FrmPrincipale.Lblsfuma1.BackColor = Color.Transparent
        FrmPrincipale.Lblsfuma2.BackColor = Color.Transparent

        'Riattivazione coppia Btn colorati, i colori White sono DEFAULT
        FrmPrincipale.BtnColorato.BackColor = Color.White
        FrmPrincipale.BtnSfumato.BackColor = Color.White

        'Riportare le Dimensioni del Btn Inizia
        FrmPrincipale.Btninizia.Size = New Size(114, 40)
        ' Size, position, font, image and text are set together to restore the Inizia button's
        ' starting look.
        FrmPrincipale.Btninizia.Location = New Point(322, 175)
        FrmPrincipale.Btninizia.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        FrmPrincipale.Btninizia.Image = My.Resources.Resources.Start
        FrmPrincipale.Btninizia.Text = "Inizia"

        FrmPrincipale.Button2.Visible = False
        FrmPrincipale.Button3.Visible = False
        FrmPrincipale.Button4.Visible = False

        ' BackColor is reset as well as hiding, so an earlier highlight does not reappear when
        ' these buttons are shown again.
        FrmPrincipale.Btninizia.BackColor = System.Drawing.Color.White
        FrmPrincipale.Button4.BackColor = System.Drawing.Color.White
        FrmPrincipale.Button3.BackColor = System.Drawing.Color.White
        FrmPrincipale.Button2.BackColor = System.Drawing.Color.White

        FrmPrincipale.BtnGrassetto.Visible = False
        FrmPrincipale.BtnCorsivo.Visible = False
        FrmPrincipale.BtnSbarra.Visible = False
        FrmPrincipale.BtnSottolinea.Visible = False
        FrmPrincipale.BtnGrassetto.BackColor = System.Drawing.Color.White
        FrmPrincipale.BtnCorsivo.BackColor = System.Drawing.Color.White
        FrmPrincipale.BtnSbarra.BackColor = Color.White
        FrmPrincipale.BtnSottolinea.BackColor = Color.White


        Me.Hide()
        ' Enabling comes before Focus, because a control on a disabled form cannot take focus.
        FrmPrincipale.Enabled = True
        FrmPrincipale.TxtNick.Focus()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Leaves every main form field as it was.
        Me.Hide()
        FrmPrincipale.Enabled = True
        FrmPrincipale.TxtNick.Focus()
    End Sub

End Class
