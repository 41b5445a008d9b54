''' <summary>
''' Turns a typed nickname into several character-substituted variants, then builds a formatted code
''' string and an HTML preview from the chosen one, all on one form. Btninizia_Click must run first:
''' it fills every style text box from position-aligned lookup strings, and the later handlers only
''' copy from those boxes. Button2 and the mutually exclusive CheckBox1 to CheckBox9 put the chosen
''' variant in TxtNick2 and keep a base copy in varb, which the two LstCrc lists wrap with a prefix
''' and a suffix. Button4 reads toggle state kept in button background colours, plus the picked
''' colours, to write TxtCodice and render the preview in WebBrowser1. The four GroupBoxes share one
''' location, so showing one of them and hiding the rest works as switching pages.
''' </summary>
Public Class FrmPrincipale


    ''' <summary>
    ''' Puts the form in its start state: the four panels are hidden, the later step buttons are
    ''' hidden, and Btninizia is shown as a large start button that Btninizia_Click later shrinks
    ''' and relabels.
    ''' </summary>
    Private Sub FrmPrincipale_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' All four panels share the point (48, 221); any code that shows one must hide the other
        ' three, or they overlap.
        GroupBox1.Location = New Point(48, 221)
        GroupBox2.Location = New Point(48, 221)
        GroupBox3.Location = New Point(48, 221)
        GroupBox4.Location = New Point(48, 221)


        GroupBox1.Visible = False
        GroupBox2.Visible = False
        GroupBox3.Visible = False
        GroupBox4.Visible = False

        Label1.Location = New Point(42, 111)
        Label1.Visible = True
        TxtNick.Location = New Point(159, 138)
        TxtNick.Text = ""
        TxtNick2.Text = ""
        ' varb is cleared too, because the list handlers and Button4 build TxtNick2 from it.
        varb.Text = ""
        Btninizia.Size = New Size(114, 40)
        Btninizia.Location = New Point(322, 175)
        Btninizia.Font = New Font("Microsoft Sans Serif", 12)

        Btninizia.Image = My.Resources.Start
        GrbColore.Location = New Point(158, 63)
        GrbSfuma.Location = New Point(21, 65)

        Btninizia.Text = "Inizia"
        Button2.Visible = False
        Button3.Visible = False
        Button4.Visible = False
        TxtNick.Focus()


    End Sub

    ''' <summary>
    ''' pri and pri2 keep the last SelectedIndex of LstCrc1 and LstCrc2 as set by their
    ''' SelectedIndexChanged handlers; Button4 reads these stored values, not the lists, so both are
    ''' 0 until a list selection has changed (Integer fields start at 0).
    ''' </summary>
    Dim pri2, pri As Integer
    Dim i, numlet As Integer
    ''' <summary>
    ''' These arrays are filled from index 1 because Mid is 1-based, and index 0 is never used;
    ''' arraynick has upper bound 50, so a nickname longer than 50 characters would index past it.
    ''' </summary>
    Dim arraynick(50) As String
    ''' <summary>
    ''' Only indices 1 to 50 are filled, one per character of lettere.
    ''' </summary>
    Dim arraylet(80) As String
    Dim lettere As String
    Dim arrayball(50) As String
    Dim ball As String
    Dim arraytechno(50) As String
    Dim techno As String
    Dim arrayegipt(50) As String
    Dim egipt As String
    Dim arrayoldo(50) As String
    Dim oldo As String
    Dim arraychanged(50) As String
    Dim changed As String
    Dim arrayhaxxor(50) As String
    Dim haxxor As String
    ''' <summary>
    ''' Only slots 1 to 27 are filled (space plus A to Z); slots 28 to 50 stay Nothing, which never
    ''' equals a one-character string, so the mapping scan up to 50 cannot match them.
    ''' </summary>
    Dim arrayletm(50) As String
    Dim letterem As String
    ''' <summary>
    ''' arrayhash and arrayletteret pair up by index over the 77 characters of lettere followed by
    ''' letterem; slots 78 and 79 receive empty strings.
    ''' </summary>
    Dim arrayhash(79) As String
    Dim hash As String
    Dim arrayletteret(79) As String
    Dim letteret As String

    Dim arraycontr(50) As String
    Dim contrario As String
    ''' <summary>
    ''' Holds the alternating-case copy of the nickname, one character per slot.
    ''' </summary>
    Dim arraytruzz(50) As String

    ''' <summary>
    ''' Builds every styled variant at once into the style text boxes that the checkbox handlers and
    ''' Button2 later copy from, then switches to the first page.
    ''' </summary>
    Private Sub Btninizia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btninizia.Click

        ' With an empty nickname the form disables itself and opens FrmErrore, and nothing is
        ' computed.
        If TxtNick.Text = "" Then 'controllo se c'è il nickname, se non c'è apre la errore 
            Me.Enabled = False
            FrmErrore.Show()
        Else

            ' The boxes are cleared first because the loops below only append; a second press
            ' would otherwise add onto the previous result.
            txtball.Text = ""
            Txttechno.Text = ""
            txtegipt.Text = ""
            txtoldo.Text = ""
            txtchanged.Text = ""
            txthaxxor.Text = ""
            Txthash.Text = ""
            txtcontrario.Text = ""
            Txttruzz.Text = ""

            ' Position 1 is the space, 2 to 27 are a to z, 28 to 40 the thirteen symbols and 41 to
            ' 50 the digits; the character at position n in each style string below replaces the
            ' character at position n here.
            lettere = " abcdefghijklmnopqrstuvwxyz!?*<>.,=+-()_0123456789" 'memorizzo la frase normale
            letterem = " ABCDEFGHIJKLMNOPQRSTUVWXYZ" 'memorizza le maiuscole
            ' Each style string must keep this exact 50-position layout, one character per
            ' position, or every later character is taken from the wrong slot; characters a style
            ' leaves unchanged are simply repeated in place.
            ball = " ⓐⓑ©ⓓⓔⓕⓖⓗⓘⓙⓚⓛⓜⓝⓞⓟⓠⓡⓢⓣⓤⓥⓦⓧⓨⓩ!?⊛<>๏,⊜⊕⊝()_0123456789"
            techno = " ᗩᗷᑕᗪᗴᖴᘜᕼᓰᒚᛕᒪᗰᑎᗝᑭᑫᖇᔕᖶᑌᐯᗯ᙭ᖻᘔ!?*<>.,=+-()_0123456789" 'memorizo la frase techno
            egipt = " ﾑ乃cd乇ｷgんiﾌズﾚﾶ刀oｱq尺丂ｲu√wﾒﾘ乙!?*<>.,=+-()_0123456789"
            oldo = " ɑƀℭꝺęꝼᵹℌℑȷƙꝉɱꞑꝋꝑꝗꞃſꞇųꝟƿẋȝℨ!?*<>.,=+-()_0123456789"
            changed = " αв¢∂єfgнιנкℓмиσρqяѕтυνωχуz!?●«».,=+-()_0123456789"
            haxxor = " 48(d3f9h!jk1mn0pqr57uvwxy2!?*<>.,=+-()_0123456789"
            ' hash has 77 characters: the first 50 follow lettere and the last 27 follow letterem,
            ' so in this style alone capitals map to different characters than lower case.
            hash = " äß¢ðëfgh¡jk£mñöÞq®§tµvwxyz!?*<>.,=+-()_0123456789 Åß©ÐËFGHÎJK£MÑØÞQ®§TÜVWX¥Z"
            contrario = " ɐqɔpǝɟƃɥıɾʞlɯuodbɹsʇnʌʍxʎz¡¿*<>˙'=+-()‾0123456789"
            For i = 1 To 27 'metto nel vettore arrayletm(lettere maiuscole), tutte le lettere maiuscole singolarmente
                arrayletm(i) = Mid(letterem, i, 1)
            Next i
            i = 0
            For i = 1 To 50 'metto nel vettore arraylet(lettere minuscole), tutte le lettere minuscole singolarmente
                'nel vettore arrayballoons metto tutti i singoli caratteri della frase che ho trascritto prima
                arraylet(i) = Mid(lettere, i, 1)
                arrayball(i) = Mid(ball, i, 1)
                arraytechno(i) = Mid(techno, i, 1)
                arrayegipt(i) = Mid(egipt, i, 1)
                arrayoldo(i) = Mid(oldo, i, 1)
                arraychanged(i) = Mid(changed, i, 1)
                arrayhaxxor(i) = Mid(haxxor, i, 1)
                arraycontr(i) = Mid(contrario, i, 1)
            Next i

            i = 0
            ' numlet bounds both mapping loops and the alternating-case loops below.
            numlet = Len(TxtNick.Text)
            For i = 1 To numlet
                arraynick(i) = Mid(TxtNick.Text, i, 1)
                ' For each nickname character the scan finds its position b in lettere or, for a
                ' capital, in letterem; since A to Z sit at the same positions 2 to 27 as a to z,
                ' a capital maps like its lower case. Example with haxxor: "Ab" gives b = 2 then
                ' 3, so txthaxxor gets "48".
                For b = 1 To 50
                    ' A character found in neither table, such as "@" or an accented letter,
                    ' matches no b and is dropped from every variant, so a variant can be shorter
                    ' than the nickname; the space sits at position 1 in both tables, so the Or
                    ' still appends it once.
                    If arraylet(b) = arraynick(i) Or arrayletm(b) = arraynick(i) Then
                        txtball.Text = txtball.Text + arrayball(b)
                        Txttechno.Text = Txttechno.Text + arraytechno(b)
                        txtegipt.Text = txtegipt.Text + arrayegipt(b)
                        txtoldo.Text = txtoldo.Text + arrayoldo(b)
                        txtchanged.Text = txtchanged.Text + arraychanged(b)
                        txthaxxor.Text = txthaxxor.Text + arrayhaxxor(b)
                        txtcontrario.Text = txtcontrario.Text + arraycontr(b)
                    End If
                Next b
            Next i
            ' The mapped characters are reversed as a whole: "ab" maps to "ɐq" and is shown as
            ' "qɐ".
            txtcontrario.Text = StrReverse(txtcontrario.Text) 'inverto la mia frase contraria
            ' 50 plus 27 gives the 77 characters that line up with hash.
            letteret = lettere + letterem
            For i = 1 To 79
                arrayletteret(i) = Mid(letteret, i, 1)
                arrayhash(i) = Mid(hash, i, 1)
            Next i
            i = 0
            For i = 1 To numlet
                arraynick(i) = Mid(TxtNick.Text, i, 1)
                ' Unlike the first mapping loop this one searches one combined table, so capitals
                ' reach the second half of hash: "A" is found at position 52 and becomes "Å".
                For b = 1 To 79
                    If arrayletteret(b) = arraynick(i) Then
                        Txthash.Text = Txthash.Text + arrayhash(b)
                        Exit For 'lo spazio sta sia tra le minuscole che tra le maiuscole
                    End If
                Next b
            Next i
            'truzz
            For i = 1 To numlet
                ' First pass: a lower-case copy of every character; arraynick still holds the
                ' characters filled by the loop above.
                arraytruzz(i) = LCase(arraynick(i))
            Next
            ' Second pass: i = i + 1 plus Next advances i by 2, so only positions 1, 3, 5 and so
            ' on become upper case while even positions keep the lower case from the first pass;
            ' "ciao" gives "CiAo".
            For i = 1 To numlet
                arraytruzz(i) = UCase(arraynick(i))
                i = i + 1
            Next
            'metto nella textbox truzz
            For i = 1 To numlet
                Txttruzz.Text = Txttruzz.Text + arraytruzz(i)
            Next
            ' Btninizia becomes the first step button: smaller, no image, relabelled, and
            ' LightGreen like the current step in the other step buttons.
            Btninizia.Text = "Passo 1: Stile"
            Btninizia.Location = New Point(120, 185)
            Btninizia.Size = New Size(107, 30)
            Btninizia.Image = Nothing
            Btninizia.Font = New Font("Microsoft Sans Serif", 9)
            BtnGrassetto.Visible = True
            BtnCorsivo.Visible = True
            BtnSbarra.Visible = True
            BtnSottolinea.Visible = True
            ' The nickname is editable again on this page (the other pages disable it), and
            ' pressing Btninizia again recomputes every variant from the edited text.
            TxtNick.Enabled = True
            Button2.BackColor = Color.White
            Btninizia.BackColor = Color.LightGreen
            Button3.BackColor = Color.White
            Button4.BackColor = Color.White
            Label1.Visible = False
            BtnAnnulla.Visible = True
            Button2.Visible = True
            Button3.Visible = True
            Button4.Visible = True
            TxtNick2.Visible = False
            TxtNick.Visible = True
            GroupBox2.Visible = False
            GroupBox3.Visible = False
            GroupBox4.Visible = False
            GroupBox1.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' Shows GroupBox2 with TxtNick2 set to the chosen variant, storing the same base text in varb
    ''' for the LstCrc handlers.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        LstCrc1.Refresh()
        LstCrc2.Refresh()

        LstCrc2.Select()
        LstCrc1.Select()
        ' Same empty-nickname check as in Btninizia_Click.
        If TxtNick.Text = "" Then 'controllo se c'è il nickname, se non c'è apre la errore 
            Me.Enabled = False
            FrmErrore.Show()
        Else
            Btninizia.BackColor = Color.White
            Button2.BackColor = Color.LightGreen
            Button3.BackColor = Color.White
            Button4.BackColor = Color.White

            ' With no style box checked, the plain nickname is the base text.
            If CheckBox2.Checked = False And CheckBox3.Checked = False And CheckBox4.Checked = False And CheckBox1.Checked = False And CheckBox6.Checked = False And CheckBox7.Checked = False And CheckBox8.Checked = False And CheckBox5.Checked = False And CheckBox9.Checked = False Then
                TxtNick2.Text = TxtNick.Text
                varb.Text = TxtNick.Text
                GroupBox1.Visible = False
                GroupBox3.Visible = False
                GroupBox4.Visible = False
                GroupBox2.Visible = True

                TxtNick.Enabled = False
                TxtNick2.Visible = True
            Else
                ' The checks run in the order 1, 5, 2, 3, 4, 6, 7, 8, 9, so if several were
                ' checked the last one in that order would win; the checkbox handlers keep at most
                ' one checked.
                If CheckBox1.Checked = True Then
                    TxtNick2.Text = txtball.Text
                    varb.Text = TxtNick2.Text
                End If
                If CheckBox5.Checked = True Then
                    TxtNick2.Text = Txttruzz.Text
                    varb.Text = TxtNick2.Text
                End If
                If CheckBox2.Checked = True Then
                    TxtNick2.Text = txtegipt.Text
                    varb.Text = TxtNick2.Text
                End If
                If CheckBox3.Checked = True Then
                    TxtNick2.Text = txtoldo.Text
                    varb.Text = TxtNick2.Text
                End If
                If CheckBox4.Checked = True Then
                    TxtNick2.Text = txtchanged.Text
                    varb.Text = TxtNick2.Text
                End If
                If CheckBox6.Checked = True Then
                    TxtNick2.Text = Txttechno.Text
                    varb.Text = TxtNick2.Text
                End If
                If CheckBox7.Checked = True Then
                    TxtNick2.Text = txthaxxor.Text
                    varb.Text = TxtNick2.Text
                End If
                If CheckBox8.Checked = True Then
                    TxtNick2.Text = Txthash.Text
                    varb.Text = TxtNick2.Text
                End If
                If CheckBox9.Checked = True Then
                    TxtNick2.Text = txtcontrario.Text
                    varb.Text = TxtNick2.Text
                End If
                TxtNick.Enabled = False
                GroupBox1.Visible = False
                GroupBox4.Visible = False
                GroupBox2.Visible = True
                GroupBox3.Visible = False
                TxtNick2.Visible = True
            End If


        End If

    End Sub

    ''' <summary>
    ''' Checking a style copies its prepared variant into TxtNick2 and varb and jumps to the
    ''' GroupBox2 page, as Button2 would; it relies on Btninizia_Click having filled txtball.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            TxtNick2.Text = txtball.Text
            varb.Text = TxtNick2.Text
            TxtNick.Enabled = False
            GroupBox1.Visible = False
            GroupBox2.Location = New Point(48, 221)
            GroupBox2.Visible = True
            TxtNick2.Visible = True
            ' Unchecking the other eight fires their CheckedChanged handlers, which take the Else
            ' branch, so only this style stays checked.
            CheckBox2.Checked = False
            CheckBox3.Checked = False
            CheckBox4.Checked = False
            CheckBox5.Checked = False
            CheckBox6.Checked = False
            CheckBox7.Checked = False
            CheckBox9.Checked = False
            CheckBox8.Checked = False
            Btninizia.BackColor = Color.White
            Button2.BackColor = Color.LightGreen
            Button3.BackColor = Color.White
            Button4.BackColor = Color.White
        Else
            ' Assigning False to a box that is already unchecked raises no further CheckedChanged,
            ' so the handlers do not recurse; TxtNick2 keeps the last variant.
            CheckBox1.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as CheckBox1_CheckedChanged_1, copying txtegipt.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            TxtNick2.Text = txtegipt.Text
            TxtNick.Enabled = False
            varb.Text = TxtNick2.Text
            GroupBox1.Visible = False
            GroupBox2.Location = New Point(48, 221)
            GroupBox2.Visible = True
            TxtNick2.Visible = True
            CheckBox1.Checked = False
            CheckBox3.Checked = False
            CheckBox4.Checked = False
            CheckBox5.Checked = False
            CheckBox9.Checked = False
            CheckBox6.Checked = False
            CheckBox7.Checked = False
            CheckBox8.Checked = False
            Btninizia.BackColor = Color.White
            Button2.BackColor = Color.LightGreen
            Button3.BackColor = Color.White
            Button4.BackColor = Color.White
        Else
            CheckBox2.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Same pattern, copying txtoldo.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = True Then
            TxtNick2.Text = txtoldo.Text
            varb.Text = TxtNick2.Text
            GroupBox1.Visible = False
            GroupBox2.Location = New Point(48, 221)
            GroupBox2.Visible = True
            TxtNick.Enabled = False
            TxtNick2.Visible = True
            CheckBox2.Checked = False
            CheckBox1.Checked = False
            CheckBox4.Checked = False
            CheckBox5.Checked = False
            CheckBox9.Checked = False
            CheckBox6.Checked = False
            CheckBox7.Checked = False
            CheckBox8.Checked = False
            Btninizia.BackColor = Color.White
            Button2.BackColor = Color.LightGreen
            Button3.BackColor = Color.White
            Button4.BackColor = Color.White
        Else
            CheckBox3.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Same pattern, copying txtchanged.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked = True Then
            TxtNick2.Text = txtchanged.Text
            TxtNick.Enabled = False
            varb.Text = TxtNick2.Text
            GroupBox1.Visible = False
            GroupBox2.Location = New Point(48, 221)
            GroupBox2.Visible = True
            TxtNick2.Visible = True
            CheckBox2.Checked = False
            CheckBox3.Checked = False
            CheckBox1.Checked = False
            CheckBox5.Checked = False
            CheckBox9.Checked = False
            CheckBox6.Checked = False
            CheckBox7.Checked = False
            CheckBox8.Checked = False
            Btninizia.BackColor = Color.White
            Button2.BackColor = Color.LightGreen
            Button3.BackColor = Color.White
            Button4.BackColor = Color.White
        Else
            CheckBox4.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Same pattern, copying Txttruzz, the alternating-case text.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        If CheckBox5.Checked = True Then
            TxtNick2.Text = Txttruzz.Text
            TxtNick.Enabled = False
            varb.Text = TxtNick2.Text
            GroupBox1.Visible = False
            GroupBox2.Location = New Point(48, 221)
            GroupBox2.Visible = True
            TxtNick2.Visible = True
            CheckBox2.Checked = False
            CheckBox3.Checked = False
            CheckBox4.Checked = False
            CheckBox1.Checked = False
            CheckBox9.Checked = False
            CheckBox6.Checked = False
            CheckBox7.Checked = False
            CheckBox8.Checked = False
            Btninizia.BackColor = Color.White
            Button2.BackColor = Color.LightGreen
            Button3.BackColor = Color.White
            Button4.BackColor = Color.White
        Else
            CheckBox5.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Same pattern, copying Txttechno.
    ''' </summary>
    Private Sub CheckBox6_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
        If CheckBox6.Checked = True Then
            TxtNick2.Text = Txttechno.Text
            TxtNick.Enabled = False
            varb.Text = TxtNick2.Text
            GroupBox1.Visible = False
            GroupBox2.Location = New Point(48, 221)
            GroupBox2.Visible = True
            TxtNick2.Visible = True
            CheckBox2.Checked = False
            CheckBox3.Checked = False
            CheckBox4.Checked = False
            CheckBox1.Checked = False
            CheckBox9.Checked = False
            CheckBox5.Checked = False
            CheckBox7.Checked = False
            CheckBox8.Checked = False
            Btninizia.BackColor = Color.White
            Button2.BackColor = Color.LightGreen
            Button3.BackColor = Color.White
            Button4.BackColor = Color.White
        Else
            CheckBox6.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Same pattern, copying txthaxxor.
    ''' </summary>
    Private Sub CheckBox7_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged
        If CheckBox7.Checked = True Then
            TxtNick2.Text = txthaxxor.Text
            TxtNick.Enabled = False
            varb.Text = TxtNick2.Text
            GroupBox1.Visible = False
            GroupBox2.Location = New Point(48, 221)
            GroupBox2.Visible = True
            TxtNick2.Visible = True
            CheckBox2.Checked = False
            CheckBox3.Checked = False
            CheckBox4.Checked = False
            CheckBox1.Checked = False
            CheckBox6.Checked = False
            CheckBox5.Checked = False
            CheckBox9.Checked = False
            CheckBox8.Checked = False
            Btninizia.BackColor = Color.White
            Button2.BackColor = Color.LightGreen
            Button3.BackColor = Color.White
            Button4.BackColor = Color.White
        Else
            CheckBox7.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Same pattern, copying Txthash, the only variant with distinct capitals.
    ''' </summary>
    Private Sub CheckBox8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox8.CheckedChanged
        If CheckBox8.Checked = True Then
            TxtNick2.Text = Txthash.Text
            varb.Text = TxtNick2.Text
            CheckBox2.Checked = False
            GroupBox1.Visible = False
            GroupBox2.Location = New Point(48, 221)
            GroupBox2.Visible = True
            TxtNick.Enabled = False
            TxtNick2.Visible = True
            CheckBox3.Checked = False
            CheckBox4.Checked = False
            CheckBox1.Checked = False
            CheckBox6.Checked = False
            CheckBox7.Checked = False
            CheckBox9.Checked = False
            CheckBox5.Checked = False
            Btninizia.BackColor = Color.White
            Button2.BackColor = Color.LightGreen
            Button3.BackColor = Color.White
            Button4.BackColor = Color.White
        Else
            CheckBox8.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Same pattern, copying txtcontrario, which is already reversed.
    ''' </summary>
    Private Sub CheckBox9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox9.CheckedChanged
        If CheckBox9.Checked = True Then
            TxtNick2.Text = txtcontrario.Text
            varb.Text = TxtNick2.Text
            TxtNick.Enabled = False
            GroupBox1.Visible = False
            GroupBox2.Location = New Point(48, 221)
            GroupBox2.Visible = True
            TxtNick2.Visible = True
            CheckBox2.Checked = False
            CheckBox3.Checked = False
            CheckBox4.Checked = False
            CheckBox1.Checked = False
            CheckBox6.Checked = False
            CheckBox7.Checked = False
            CheckBox8.Checked = False
            CheckBox5.Checked = False
            Btninizia.BackColor = Color.White
            Button2.BackColor = Color.LightGreen
            Button3.BackColor = Color.White
            Button4.BackColor = Color.White
        Else
            CheckBox9.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds TxtNick2 as prefix, varb, suffix from the two lists; index 0 and -1 (no selection)
    ''' both count as no item, so the first item of each list acts as an empty choice. Example: pri
    ''' = 2 and pri2 = 0 give LstCrc1.Items(2) &amp; varb.
    ''' </summary>
    Private Sub LstCrc1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LstCrc1.SelectedIndexChanged
        pri2 = LstCrc2.SelectedIndex
        pri = LstCrc1.SelectedIndex
        If pri < 1 And pri2 < 1 Then
            TxtNick2.Text = varb.Text
        ElseIf pri < 1 And pri2 > 0 Then
            TxtNick2.Text = varb.Text + LstCrc2.Items(pri2)
        ElseIf pri > 0 And pri2 < 1 Then
            TxtNick2.Text = LstCrc1.Items(pri) & varb.Text
        ElseIf pri > 0 And pri2 > 0 Then
            TxtNick2.Text = LstCrc1.Items(pri) & varb.Text & LstCrc2.Items(pri2)
        End If
    End Sub
    ''' <summary>
    ''' Same logic as LstCrc1_SelectedIndexChanged, and both refresh pri and pri2, so a change in
    ''' either list keeps the stored pair current.
    ''' </summary>
    Private Sub LstCrc2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LstCrc2.SelectedIndexChanged
        pri2 = LstCrc2.SelectedIndex
        pri = LstCrc1.SelectedIndex
        If pri < 1 And pri2 < 1 Then
            TxtNick2.Text = varb.Text
        ElseIf pri < 1 And pri2 > 0 Then
            TxtNick2.Text = varb.Text + LstCrc2.Items(pri2)
        ElseIf pri > 0 And pri2 < 1 Then
            TxtNick2.Text = LstCrc1.Items(pri) & varb.Text
        ElseIf pri > 0 And pri2 > 0 Then
            TxtNick2.Text = LstCrc1.Items(pri) & varb.Text & LstCrc2.Items(pri2)
        End If
    End Sub

    ''' <summary>
    ''' Disables this form while FrmAttenzione is open.
    ''' </summary>
    Private Sub BtnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAnnulla.Click
        FrmAttenzione.Show()
        Me.Enabled = False
    End Sub

    ''' <summary>
    ''' Only switches to GroupBox3; it changes no text, so TxtNick2 and varb keep what Button2 or
    ''' the lists set.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        TxtNick.Enabled = False
        Btninizia.BackColor = Color.White
        Button3.BackColor = Color.LightGreen
        Button2.BackColor = Color.White
        Button4.BackColor = Color.White
        GroupBox1.Visible = False
        GroupBox2.Visible = False
        GroupBox3.Visible = True
        GroupBox4.Visible = False
    End Sub

    ''' <summary>
    ''' Produces the final code in TxtCodice and the HTML preview, starting from TxtNick2 and adding
    ''' the toggles and colours.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' With no style, TxtNick2 is rebuilt from the raw nickname plus the stored pri and pri2
        ' picks. And binds tighter than Or in the first test; pairs such as -1 and 0 match no
        ' branch and keep the plain nickname assigned just above, which is the same text.
        If CheckBox2.Checked = False And CheckBox3.Checked = False And CheckBox4.Checked = False And CheckBox1.Checked = False And CheckBox6.Checked = False And CheckBox7.Checked = False And CheckBox8.Checked = False And CheckBox5.Checked = False And CheckBox9.Checked = False Then
            TxtNick2.Text = TxtNick.Text
            varb.Text = TxtNick.Text
            If pri < 0 And pri2 < 0 Or pri = 0 And pri2 = 0 Then
                TxtNick2.Text = varb.Text
            ElseIf pri < 1 And pri2 > 0 Then
                TxtNick2.Text = varb.Text + LstCrc2.Items(pri2)
            ElseIf pri > 0 And pri2 < 1 Then
                TxtNick2.Text = LstCrc1.Items(pri) & varb.Text
            ElseIf pri > 0 And pri2 > 0 Then
                TxtNick2.Text = LstCrc1.Items(pri) & varb.Text & LstCrc2.Items(pri2)
            End If
        End If
        TxtNick.Enabled = False
        Btninizia.BackColor = Color.White
        Button4.BackColor = Color.LightGreen
        Button3.BackColor = Color.White
        Button2.BackColor = Color.White
        GroupBox1.Visible = False
        GroupBox2.Visible = False
        GroupBox3.Visible = False
        GroupBox4.Visible = True
        ' From here on varb holds the decorated code text rather than the base nickname.
        varb.Text = TxtNick2.Text
        ' The & is escaped first; escaping it after < and > would turn "&lt;" into "&amp;lt;".
        html.Text = TxtNick2.Text.Replace("&", "&amp;").Replace("<", "&lt;").Replace(">", "&gt;")
        ' Wraps are applied as italic, bold, strike, underline, then colour, then gradient, so
        ' later ones are outermost: with all four toggles "x" becomes
        ' "[u][s][b][i]x[/i][/b][/s][/u]".
        If BtnCorsivo.BackColor = Color.Pink Then
            varb.Text = "[i]" + varb.Text + "[/i]"
        End If
        If BtnGrassetto.BackColor = Color.Pink Then
            varb.Text = "[b]" + varb.Text + "[/b]"
        End If
        If BtnSbarra.BackColor = Color.Pink Then
            varb.Text = "[s]" + varb.Text + "[/s]"
        End If
        If BtnSottolinea.BackColor = Color.Pink Then
            varb.Text = "[u]" + varb.Text + "[/u]"
        End If
        ' Colour is applied only if its toggle is on (MistyRose) and a colour was picked, which
        ' Lblcolore shows by no longer being Transparent; the gradient below needs both end
        ' colours picked.
        If BtnColorato.BackColor = Color.MistyRose And Lblcolore.BackColor <> Color.Transparent Then
            varb.Text = Txtcol1.Text + varb.Text + Txtcol2.Text
        End If
        If BtnSfumato.BackColor = Color.MistyRose And Lblsfuma1.BackColor <> Color.Transparent And Lblsfuma2.BackColor <> Color.Transparent Then
            varb.Text = TxtSfuma1.Text + varb.Text + TxtSfuma2.Text
        End If
        TxtCodice.Text = varb.Text
        ' The preview repeats the same order with HTML tags, so its nesting matches TxtCodice.
        If BtnCorsivo.BackColor = Color.Pink Then
            html.Text = "<I>" + html.Text + "</I>"
        End If
        If BtnGrassetto.BackColor = Color.Pink Then
            html.Text = "<B>" + html.Text + "</B>"
        End If
        If BtnSbarra.BackColor = Color.Pink Then
            html.Text = "<STRIKE>" + html.Text + "</STRIKE>"
        End If
        If BtnSottolinea.BackColor = Color.Pink Then
            html.Text = "<U>" + html.Text + "</U>"
        End If
        If BtnColorato.BackColor = Color.MistyRose And Lblcolore.BackColor <> Color.Transparent Then
            ' The text of Lblvirg is placed on both sides of the #rrggbb value as the attribute
            ' delimiter.
            html.Text = "<font color=" + Lblvirg.Text + ColorTranslator.ToHtml(ColorDialog1.Color) + Lblvirg.Text + ">" + html.Text + "</font>"
        End If
        ' The gradient has no HTML form here, so the preview stays uncoloured and a message says
        ' so.
        If BtnSfumato.BackColor = Color.MistyRose Then
            MsgBox("Attenzione! L' anteprima non è disponibile per il testo sfumato! Nonostante ciò il codice per MSN è esatto, quindi incollandolo su MSN il testo risulterà sfumato!")
        End If
        ' The preview is centred in a div and replaces the whole WebBrowser1 document each time.
        WebBrowser1.DocumentText = "<div align=""center"">" + html.Text + "</div>"

    End Sub


    ''' <summary>
    ''' Toggle state lives only in BackColor: White is off and Pink is on, and Button4 tests for
    ''' Pink; a click resets any colour other than White to White.
    ''' </summary>
    Private Sub BtnGrassetto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGrassetto.Click
        If BtnGrassetto.BackColor = Color.White Then
            BtnGrassetto.BackColor = Color.Pink
        Else
            BtnGrassetto.BackColor = Color.White
        End If

    End Sub

    Private Sub BtnCorsivo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCorsivo.Click
        If BtnCorsivo.BackColor = Color.White Then
            BtnCorsivo.BackColor = Color.Pink
        Else
            BtnCorsivo.BackColor = Color.White
        End If
    End Sub

    Private Sub BtnSbarra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSbarra.Click
        If BtnSbarra.BackColor = Color.White Then
            BtnSbarra.BackColor = Color.Pink
        Else
            BtnSbarra.BackColor = Color.White
        End If
    End Sub

    Private Sub BtnSottolinea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSottolinea.Click
        If BtnSottolinea.BackColor = Color.White Then
            BtnSottolinea.BackColor = Color.Pink
        Else
            BtnSottolinea.BackColor = Color.White
        End If
    End Sub
    ''' <summary>
    ''' BtnColorato and BtnSfumato exclude each other, with MistyRose marking the active one;
    ''' turning colour on clears the gradient colours so Button4 cannot apply both, and turning it
    ''' off also clears the single colour.
    ''' </summary>
    Private Sub BtnColorato_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnColorato.Click
        If BtnColorato.BackColor = Color.White Then
            BtnColorato.BackColor = Color.MistyRose
            BtnSfumato.BackColor = Color.White
            GrbColore.Visible = True
            GrbSfuma.Visible = False
            TxtSfuma1.Text = ""
            TxtSfuma2.Text = ""
            Lblsfuma1.BackColor = Color.Transparent
            Lblsfuma2.BackColor = Color.Transparent
        Else
            BtnColorato.BackColor = Color.White
            GrbColore.Visible = False
            TxtSfuma1.Text = ""
            TxtSfuma2.Text = ""
            Lblsfuma1.BackColor = Color.Transparent
            Lblsfuma2.BackColor = Color.Transparent
            Lblcolore.BackColor = Color.Transparent
            Lblcolore.BackColor = Color.Transparent
            Txtcol1.Text = ""
            Txtcol2.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Turning the gradient on sets Lblcolore to Transparent, which alone stops Button4 from
    ''' applying Txtcol1 and Txtcol2.
    ''' </summary>
    Private Sub BtnSfumato_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSfumato.Click
        If BtnSfumato.BackColor = Color.White Then
            BtnSfumato.BackColor = Color.MistyRose
            BtnColorato.BackColor = Color.White
            GrbColore.Visible = False
            GrbSfuma.Visible = True
            Lblcolore.BackColor = Color.Transparent
            Lblcolore.BackColor = Color.Transparent
            Txtcol1.Text = ""
        Else
            BtnSfumato.BackColor = Color.White
            GrbSfuma.Visible = False
            TxtSfuma1.Text = ""
            TxtSfuma2.Text = ""
            Lblsfuma1.BackColor = Color.Transparent
            Lblsfuma2.BackColor = Color.Transparent
            Lblcolore.BackColor = Color.Transparent
            Lblcolore.BackColor = Color.Transparent
            Txtcol1.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Lblcolore both shows the chosen colour and acts as the picked flag for Button4; pure red
    ''' yields "[c=#FF0000]" with the closing "[/c]".
    ''' </summary>
    Private Sub BtnScegliCol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnScegliCol.Click
        If ColorDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        ColorDialog1.Color = Color.FromArgb(ColorDialog1.Color.ToArgb()) 'anche un colore con nome (Red) va scritto #rrggbb
        Lblcolore.BackColor = ColorDialog1.Color
        Txtcol1.Text = "[c=" + ColorTranslator.ToHtml(ColorDialog1.Color) + "]"
        Txtcol2.Text = "[/c]"

    End Sub

    ''' <summary>
    ''' Start colour of the gradient, written in the same tag form as the single colour.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If ColorDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        ColorDialog1.Color = Color.FromArgb(ColorDialog1.Color.ToArgb()) 'anche un colore con nome (Red) va scritto #rrggbb
        Lblsfuma1.BackColor = ColorDialog1.Color
        TxtSfuma1.Text = "[c=" + ColorTranslator.ToHtml(ColorDialog1.Color) + "]"
    End Sub

    ''' <summary>
    ''' End colour: here the closing tag carries the colour, so red to blue gives
    ''' "[c=#FF0000]x[/c=#0000FF]".
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ColorDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        ColorDialog1.Color = Color.FromArgb(ColorDialog1.Color.ToArgb()) 'anche un colore con nome (Red) va scritto #rrggbb
        Lblsfuma2.BackColor = ColorDialog1.Color
        TxtSfuma2.Text = "[/c=" + ColorTranslator.ToHtml(ColorDialog1.Color) + "]"
    End Sub


    ''' <summary>
    ''' Opens FrmInfo without disabling this form.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        FrmInfo.Show()
    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub
End Class
