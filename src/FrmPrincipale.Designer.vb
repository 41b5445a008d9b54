<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPrincipale
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPrincipale))
        Me.TxtNick = New System.Windows.Forms.TextBox()
        Me.BtnAnnulla = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Btninizia = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Txttruzz = New System.Windows.Forms.TextBox()
        Me.txtcontrario = New System.Windows.Forms.TextBox()
        Me.Txthash = New System.Windows.Forms.TextBox()
        Me.txthaxxor = New System.Windows.Forms.TextBox()
        Me.txtchanged = New System.Windows.Forms.TextBox()
        Me.txtoldo = New System.Windows.Forms.TextBox()
        Me.txtegipt = New System.Windows.Forms.TextBox()
        Me.Txttechno = New System.Windows.Forms.TextBox()
        Me.txtball = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LstCrc2 = New System.Windows.Forms.ListBox()
        Me.LstCrc1 = New System.Windows.Forms.ListBox()
        Me.TxtNick2 = New System.Windows.Forms.TextBox()
        Me.varb = New System.Windows.Forms.TextBox()
        Me.BtnGrassetto = New System.Windows.Forms.Button()
        Me.BtnCorsivo = New System.Windows.Forms.Button()
        Me.BtnSbarra = New System.Windows.Forms.Button()
        Me.BtnSottolinea = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GrbColore = New System.Windows.Forms.GroupBox()
        Me.Txtcol2 = New System.Windows.Forms.TextBox()
        Me.Lblcolore = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BtnScegliCol = New System.Windows.Forms.Button()
        Me.Txtcol1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GrbSfuma = New System.Windows.Forms.GroupBox()
        Me.Lblsfuma2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TxtSfuma2 = New System.Windows.Forms.TextBox()
        Me.Lblsfuma1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TxtSfuma1 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.BtnSfumato = New System.Windows.Forms.Button()
        Me.BtnColorato = New System.Windows.Forms.Button()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.html = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtCodice = New System.Windows.Forms.TextBox()
        Me.Lblvirg = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GrbColore.SuspendLayout()
        Me.GrbSfuma.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'TxtNick
        '
        resources.ApplyResources(Me.TxtNick, "TxtNick")
        Me.TxtNick.Name = "TxtNick"
        '
        'BtnAnnulla
        '
        Me.BtnAnnulla.BackColor = System.Drawing.Color.White
        Me.BtnAnnulla.BackgroundImage = My.Resources.Resources.annulla
        resources.ApplyResources(Me.BtnAnnulla, "BtnAnnulla")
        Me.BtnAnnulla.Name = "BtnAnnulla"
        Me.BtnAnnulla.UseVisualStyleBackColor = False
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Name = "Label1"
        '
        'Btninizia
        '
        Me.Btninizia.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.Btninizia, "Btninizia")
        Me.Btninizia.Image = My.Resources.Resources.Start
        Me.Btninizia.Name = "Btninizia"
        Me.Btninizia.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.Name = "Button4"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.CheckBox9)
        Me.GroupBox1.Controls.Add(Me.CheckBox8)
        Me.GroupBox1.Controls.Add(Me.CheckBox7)
        Me.GroupBox1.Controls.Add(Me.CheckBox6)
        Me.GroupBox1.Controls.Add(Me.CheckBox5)
        Me.GroupBox1.Controls.Add(Me.CheckBox4)
        Me.GroupBox1.Controls.Add(Me.CheckBox3)
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.Txttruzz)
        Me.GroupBox1.Controls.Add(Me.txtcontrario)
        Me.GroupBox1.Controls.Add(Me.Txthash)
        Me.GroupBox1.Controls.Add(Me.txthaxxor)
        Me.GroupBox1.Controls.Add(Me.txtchanged)
        Me.GroupBox1.Controls.Add(Me.txtoldo)
        Me.GroupBox1.Controls.Add(Me.txtegipt)
        Me.GroupBox1.Controls.Add(Me.Txttechno)
        Me.GroupBox1.Controls.Add(Me.txtball)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'CheckBox9
        '
        resources.ApplyResources(Me.CheckBox9, "CheckBox9")
        Me.CheckBox9.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.UseVisualStyleBackColor = False
        '
        'CheckBox8
        '
        resources.ApplyResources(Me.CheckBox8, "CheckBox8")
        Me.CheckBox8.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.UseVisualStyleBackColor = False
        '
        'CheckBox7
        '
        resources.ApplyResources(Me.CheckBox7, "CheckBox7")
        Me.CheckBox7.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.UseVisualStyleBackColor = False
        '
        'CheckBox6
        '
        resources.ApplyResources(Me.CheckBox6, "CheckBox6")
        Me.CheckBox6.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.UseVisualStyleBackColor = False
        '
        'CheckBox5
        '
        resources.ApplyResources(Me.CheckBox5, "CheckBox5")
        Me.CheckBox5.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.UseVisualStyleBackColor = False
        '
        'CheckBox4
        '
        resources.ApplyResources(Me.CheckBox4, "CheckBox4")
        Me.CheckBox4.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.UseVisualStyleBackColor = False
        '
        'CheckBox3
        '
        resources.ApplyResources(Me.CheckBox3, "CheckBox3")
        Me.CheckBox3.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.UseVisualStyleBackColor = False
        '
        'CheckBox2
        '
        resources.ApplyResources(Me.CheckBox2, "CheckBox2")
        Me.CheckBox2.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = False
        '
        'CheckBox1
        '
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'Txttruzz
        '
        Me.Txttruzz.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Txttruzz, "Txttruzz")
        Me.Txttruzz.Name = "Txttruzz"
        '
        'txtcontrario
        '
        Me.txtcontrario.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.txtcontrario, "txtcontrario")
        Me.txtcontrario.Name = "txtcontrario"
        '
        'Txthash
        '
        Me.Txthash.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Txthash, "Txthash")
        Me.Txthash.Name = "Txthash"
        '
        'txthaxxor
        '
        Me.txthaxxor.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.txthaxxor, "txthaxxor")
        Me.txthaxxor.Name = "txthaxxor"
        '
        'txtchanged
        '
        Me.txtchanged.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.txtchanged, "txtchanged")
        Me.txtchanged.Name = "txtchanged"
        '
        'txtoldo
        '
        Me.txtoldo.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.txtoldo, "txtoldo")
        Me.txtoldo.Name = "txtoldo"
        '
        'txtegipt
        '
        Me.txtegipt.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.txtegipt, "txtegipt")
        Me.txtegipt.Name = "txtegipt"
        '
        'Txttechno
        '
        Me.Txttechno.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Txttechno, "Txttechno")
        Me.Txttechno.Name = "Txttechno"
        '
        'txtball
        '
        Me.txtball.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.txtball, "txtball")
        Me.txtball.Name = "txtball"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.LstCrc2)
        Me.GroupBox2.Controls.Add(Me.LstCrc1)
        Me.GroupBox2.Controls.Add(Me.TxtNick2)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'LstCrc2
        '
        Me.LstCrc2.BackColor = System.Drawing.Color.White
        Me.LstCrc2.FormattingEnabled = True
        Me.LstCrc2.Items.AddRange(New Object() {resources.GetString("LstCrc2.Items"), resources.GetString("LstCrc2.Items1"), resources.GetString("LstCrc2.Items2"), resources.GetString("LstCrc2.Items3"), resources.GetString("LstCrc2.Items4"), resources.GetString("LstCrc2.Items5"), resources.GetString("LstCrc2.Items6"), resources.GetString("LstCrc2.Items7"), resources.GetString("LstCrc2.Items8"), resources.GetString("LstCrc2.Items9"), resources.GetString("LstCrc2.Items10"), resources.GetString("LstCrc2.Items11"), resources.GetString("LstCrc2.Items12"), resources.GetString("LstCrc2.Items13"), resources.GetString("LstCrc2.Items14"), resources.GetString("LstCrc2.Items15"), resources.GetString("LstCrc2.Items16"), resources.GetString("LstCrc2.Items17"), resources.GetString("LstCrc2.Items18"), resources.GetString("LstCrc2.Items19"), resources.GetString("LstCrc2.Items20"), resources.GetString("LstCrc2.Items21"), resources.GetString("LstCrc2.Items22"), resources.GetString("LstCrc2.Items23"), resources.GetString("LstCrc2.Items24"), resources.GetString("LstCrc2.Items25"), resources.GetString("LstCrc2.Items26"), resources.GetString("LstCrc2.Items27"), resources.GetString("LstCrc2.Items28"), resources.GetString("LstCrc2.Items29"), resources.GetString("LstCrc2.Items30"), resources.GetString("LstCrc2.Items31"), resources.GetString("LstCrc2.Items32"), resources.GetString("LstCrc2.Items33"), resources.GetString("LstCrc2.Items34"), resources.GetString("LstCrc2.Items35"), resources.GetString("LstCrc2.Items36"), resources.GetString("LstCrc2.Items37"), resources.GetString("LstCrc2.Items38"), resources.GetString("LstCrc2.Items39"), resources.GetString("LstCrc2.Items40"), resources.GetString("LstCrc2.Items41"), resources.GetString("LstCrc2.Items42"), resources.GetString("LstCrc2.Items43"), resources.GetString("LstCrc2.Items44"), resources.GetString("LstCrc2.Items45"), resources.GetString("LstCrc2.Items46"), resources.GetString("LstCrc2.Items47"), resources.GetString("LstCrc2.Items48"), resources.GetString("LstCrc2.Items49"), resources.GetString("LstCrc2.Items50"), resources.GetString("LstCrc2.Items51"), resources.GetString("LstCrc2.Items52"), resources.GetString("LstCrc2.Items53"), resources.GetString("LstCrc2.Items54"), resources.GetString("LstCrc2.Items55"), resources.GetString("LstCrc2.Items56"), resources.GetString("LstCrc2.Items57"), resources.GetString("LstCrc2.Items58"), resources.GetString("LstCrc2.Items59"), resources.GetString("LstCrc2.Items60"), resources.GetString("LstCrc2.Items61"), resources.GetString("LstCrc2.Items62"), resources.GetString("LstCrc2.Items63"), resources.GetString("LstCrc2.Items64"), resources.GetString("LstCrc2.Items65"), resources.GetString("LstCrc2.Items66"), resources.GetString("LstCrc2.Items67"), resources.GetString("LstCrc2.Items68"), resources.GetString("LstCrc2.Items69"), resources.GetString("LstCrc2.Items70"), resources.GetString("LstCrc2.Items71"), resources.GetString("LstCrc2.Items72"), resources.GetString("LstCrc2.Items73"), resources.GetString("LstCrc2.Items74"), resources.GetString("LstCrc2.Items75"), resources.GetString("LstCrc2.Items76"), resources.GetString("LstCrc2.Items77"), resources.GetString("LstCrc2.Items78"), resources.GetString("LstCrc2.Items79"), resources.GetString("LstCrc2.Items80"), resources.GetString("LstCrc2.Items81"), resources.GetString("LstCrc2.Items82"), resources.GetString("LstCrc2.Items83"), resources.GetString("LstCrc2.Items84"), resources.GetString("LstCrc2.Items85"), resources.GetString("LstCrc2.Items86"), resources.GetString("LstCrc2.Items87"), resources.GetString("LstCrc2.Items88"), resources.GetString("LstCrc2.Items89"), resources.GetString("LstCrc2.Items90"), resources.GetString("LstCrc2.Items91"), resources.GetString("LstCrc2.Items92"), resources.GetString("LstCrc2.Items93"), resources.GetString("LstCrc2.Items94"), resources.GetString("LstCrc2.Items95"), resources.GetString("LstCrc2.Items96"), resources.GetString("LstCrc2.Items97"), resources.GetString("LstCrc2.Items98"), resources.GetString("LstCrc2.Items99"), resources.GetString("LstCrc2.Items100"), resources.GetString("LstCrc2.Items101")})
        resources.ApplyResources(Me.LstCrc2, "LstCrc2")
        Me.LstCrc2.Name = "LstCrc2"
        '
        'LstCrc1
        '
        Me.LstCrc1.BackColor = System.Drawing.Color.White
        Me.LstCrc1.FormattingEnabled = True
        Me.LstCrc1.Items.AddRange(New Object() {resources.GetString("LstCrc1.Items"), resources.GetString("LstCrc1.Items1"), resources.GetString("LstCrc1.Items2"), resources.GetString("LstCrc1.Items3"), resources.GetString("LstCrc1.Items4"), resources.GetString("LstCrc1.Items5"), resources.GetString("LstCrc1.Items6"), resources.GetString("LstCrc1.Items7"), resources.GetString("LstCrc1.Items8"), resources.GetString("LstCrc1.Items9"), resources.GetString("LstCrc1.Items10"), resources.GetString("LstCrc1.Items11"), resources.GetString("LstCrc1.Items12"), resources.GetString("LstCrc1.Items13"), resources.GetString("LstCrc1.Items14"), resources.GetString("LstCrc1.Items15"), resources.GetString("LstCrc1.Items16"), resources.GetString("LstCrc1.Items17"), resources.GetString("LstCrc1.Items18"), resources.GetString("LstCrc1.Items19"), resources.GetString("LstCrc1.Items20"), resources.GetString("LstCrc1.Items21"), resources.GetString("LstCrc1.Items22"), resources.GetString("LstCrc1.Items23"), resources.GetString("LstCrc1.Items24"), resources.GetString("LstCrc1.Items25"), resources.GetString("LstCrc1.Items26"), resources.GetString("LstCrc1.Items27"), resources.GetString("LstCrc1.Items28"), resources.GetString("LstCrc1.Items29"), resources.GetString("LstCrc1.Items30"), resources.GetString("LstCrc1.Items31"), resources.GetString("LstCrc1.Items32"), resources.GetString("LstCrc1.Items33"), resources.GetString("LstCrc1.Items34"), resources.GetString("LstCrc1.Items35"), resources.GetString("LstCrc1.Items36"), resources.GetString("LstCrc1.Items37"), resources.GetString("LstCrc1.Items38"), resources.GetString("LstCrc1.Items39"), resources.GetString("LstCrc1.Items40"), resources.GetString("LstCrc1.Items41"), resources.GetString("LstCrc1.Items42"), resources.GetString("LstCrc1.Items43"), resources.GetString("LstCrc1.Items44"), resources.GetString("LstCrc1.Items45"), resources.GetString("LstCrc1.Items46"), resources.GetString("LstCrc1.Items47"), resources.GetString("LstCrc1.Items48"), resources.GetString("LstCrc1.Items49"), resources.GetString("LstCrc1.Items50"), resources.GetString("LstCrc1.Items51"), resources.GetString("LstCrc1.Items52"), resources.GetString("LstCrc1.Items53"), resources.GetString("LstCrc1.Items54"), resources.GetString("LstCrc1.Items55"), resources.GetString("LstCrc1.Items56"), resources.GetString("LstCrc1.Items57"), resources.GetString("LstCrc1.Items58"), resources.GetString("LstCrc1.Items59"), resources.GetString("LstCrc1.Items60"), resources.GetString("LstCrc1.Items61"), resources.GetString("LstCrc1.Items62"), resources.GetString("LstCrc1.Items63"), resources.GetString("LstCrc1.Items64"), resources.GetString("LstCrc1.Items65"), resources.GetString("LstCrc1.Items66"), resources.GetString("LstCrc1.Items67"), resources.GetString("LstCrc1.Items68"), resources.GetString("LstCrc1.Items69"), resources.GetString("LstCrc1.Items70"), resources.GetString("LstCrc1.Items71"), resources.GetString("LstCrc1.Items72"), resources.GetString("LstCrc1.Items73"), resources.GetString("LstCrc1.Items74"), resources.GetString("LstCrc1.Items75"), resources.GetString("LstCrc1.Items76"), resources.GetString("LstCrc1.Items77"), resources.GetString("LstCrc1.Items78"), resources.GetString("LstCrc1.Items79"), resources.GetString("LstCrc1.Items80"), resources.GetString("LstCrc1.Items81"), resources.GetString("LstCrc1.Items82"), resources.GetString("LstCrc1.Items83"), resources.GetString("LstCrc1.Items84"), resources.GetString("LstCrc1.Items85"), resources.GetString("LstCrc1.Items86"), resources.GetString("LstCrc1.Items87"), resources.GetString("LstCrc1.Items88"), resources.GetString("LstCrc1.Items89"), resources.GetString("LstCrc1.Items90"), resources.GetString("LstCrc1.Items91"), resources.GetString("LstCrc1.Items92"), resources.GetString("LstCrc1.Items93"), resources.GetString("LstCrc1.Items94"), resources.GetString("LstCrc1.Items95"), resources.GetString("LstCrc1.Items96"), resources.GetString("LstCrc1.Items97"), resources.GetString("LstCrc1.Items98"), resources.GetString("LstCrc1.Items99"), resources.GetString("LstCrc1.Items100"), resources.GetString("LstCrc1.Items101")})
        resources.ApplyResources(Me.LstCrc1, "LstCrc1")
        Me.LstCrc1.Name = "LstCrc1"
        '
        'TxtNick2
        '
        resources.ApplyResources(Me.TxtNick2, "TxtNick2")
        Me.TxtNick2.Name = "TxtNick2"
        '
        'varb
        '
        resources.ApplyResources(Me.varb, "varb")
        Me.varb.Name = "varb"
        '
        'BtnGrassetto
        '
        Me.BtnGrassetto.BackColor = System.Drawing.Color.White
        Me.BtnGrassetto.Image = My.Resources.Resources.GRASSETTO2
        resources.ApplyResources(Me.BtnGrassetto, "BtnGrassetto")
        Me.BtnGrassetto.Name = "BtnGrassetto"
        Me.BtnGrassetto.UseVisualStyleBackColor = False
        '
        'BtnCorsivo
        '
        Me.BtnCorsivo.BackColor = System.Drawing.Color.White
        Me.BtnCorsivo.Image = My.Resources.Resources.CORSIVO1
        resources.ApplyResources(Me.BtnCorsivo, "BtnCorsivo")
        Me.BtnCorsivo.Name = "BtnCorsivo"
        Me.BtnCorsivo.UseVisualStyleBackColor = False
        '
        'BtnSbarra
        '
        Me.BtnSbarra.BackColor = System.Drawing.Color.White
        Me.BtnSbarra.Image = My.Resources.Resources.SBARRA1
        resources.ApplyResources(Me.BtnSbarra, "BtnSbarra")
        Me.BtnSbarra.Name = "BtnSbarra"
        Me.BtnSbarra.UseVisualStyleBackColor = False
        '
        'BtnSottolinea
        '
        Me.BtnSottolinea.BackColor = System.Drawing.Color.White
        Me.BtnSottolinea.Image = My.Resources.Resources.SOTTOLINEA1
        resources.ApplyResources(Me.BtnSottolinea, "BtnSottolinea")
        Me.BtnSottolinea.Name = "BtnSottolinea"
        Me.BtnSottolinea.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.GrbColore)
        Me.GroupBox3.Controls.Add(Me.GrbSfuma)
        Me.GroupBox3.Controls.Add(Me.BtnSfumato)
        Me.GroupBox3.Controls.Add(Me.BtnColorato)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'GrbColore
        '
        Me.GrbColore.Controls.Add(Me.Txtcol2)
        Me.GrbColore.Controls.Add(Me.Lblcolore)
        Me.GrbColore.Controls.Add(Me.Label2)
        Me.GrbColore.Controls.Add(Me.BtnScegliCol)
        Me.GrbColore.Controls.Add(Me.Txtcol1)
        Me.GrbColore.Controls.Add(Me.Label3)
        resources.ApplyResources(Me.GrbColore, "GrbColore")
        Me.GrbColore.Name = "GrbColore"
        Me.GrbColore.TabStop = False
        '
        'Txtcol2
        '
        resources.ApplyResources(Me.Txtcol2, "Txtcol2")
        Me.Txtcol2.Name = "Txtcol2"
        '
        'Lblcolore
        '
        resources.ApplyResources(Me.Lblcolore, "Lblcolore")
        Me.Lblcolore.Name = "Lblcolore"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'BtnScegliCol
        '
        resources.ApplyResources(Me.BtnScegliCol, "BtnScegliCol")
        Me.BtnScegliCol.Name = "BtnScegliCol"
        '
        'Txtcol1
        '
        resources.ApplyResources(Me.Txtcol1, "Txtcol1")
        Me.Txtcol1.Name = "Txtcol1"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'GrbSfuma
        '
        Me.GrbSfuma.Controls.Add(Me.Lblsfuma2)
        Me.GrbSfuma.Controls.Add(Me.Label8)
        Me.GrbSfuma.Controls.Add(Me.Button1)
        Me.GrbSfuma.Controls.Add(Me.TxtSfuma2)
        Me.GrbSfuma.Controls.Add(Me.Lblsfuma1)
        Me.GrbSfuma.Controls.Add(Me.Label5)
        Me.GrbSfuma.Controls.Add(Me.Button5)
        Me.GrbSfuma.Controls.Add(Me.TxtSfuma1)
        Me.GrbSfuma.Controls.Add(Me.Label6)
        resources.ApplyResources(Me.GrbSfuma, "GrbSfuma")
        Me.GrbSfuma.Name = "GrbSfuma"
        Me.GrbSfuma.TabStop = False
        '
        'Lblsfuma2
        '
        resources.ApplyResources(Me.Lblsfuma2, "Lblsfuma2")
        Me.Lblsfuma2.Name = "Lblsfuma2"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        '
        'TxtSfuma2
        '
        resources.ApplyResources(Me.TxtSfuma2, "TxtSfuma2")
        Me.TxtSfuma2.Name = "TxtSfuma2"
        '
        'Lblsfuma1
        '
        resources.ApplyResources(Me.Lblsfuma1, "Lblsfuma1")
        Me.Lblsfuma1.Name = "Lblsfuma1"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'Button5
        '
        resources.ApplyResources(Me.Button5, "Button5")
        Me.Button5.Name = "Button5"
        '
        'TxtSfuma1
        '
        resources.ApplyResources(Me.TxtSfuma1, "TxtSfuma1")
        Me.TxtSfuma1.Name = "TxtSfuma1"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'BtnSfumato
        '
        Me.BtnSfumato.BackColor = System.Drawing.Color.White
        Me.BtnSfumato.Image = My.Resources.Resources.Testo_Sfumato
        resources.ApplyResources(Me.BtnSfumato, "BtnSfumato")
        Me.BtnSfumato.Name = "BtnSfumato"
        Me.BtnSfumato.UseVisualStyleBackColor = False
        '
        'BtnColorato
        '
        Me.BtnColorato.BackColor = System.Drawing.Color.White
        Me.BtnColorato.Image = My.Resources.Resources.Testo_Colorato
        resources.ApplyResources(Me.BtnColorato, "BtnColorato")
        Me.BtnColorato.Name = "BtnColorato"
        Me.BtnColorato.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.info
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.WebBrowser1)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.html)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.TxtCodice)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'WebBrowser1
        '
        resources.ApplyResources(Me.WebBrowser1, "WebBrowser1")
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScrollBarsEnabled = False
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'html
        '
        resources.ApplyResources(Me.html, "html")
        Me.html.Name = "html"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'TxtCodice
        '
        resources.ApplyResources(Me.TxtCodice, "TxtCodice")
        Me.TxtCodice.Name = "TxtCodice"
        '
        'Lblvirg
        '
        resources.ApplyResources(Me.Lblvirg, "Lblvirg")
        Me.Lblvirg.Name = "Lblvirg"
        '
        'FrmPrincipale
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MintCream
        Me.BackgroundImage = My.Resources.Resources.Sfondo
        Me.Controls.Add(Me.Lblvirg)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.BtnSottolinea)
        Me.Controls.Add(Me.BtnSbarra)
        Me.Controls.Add(Me.BtnCorsivo)
        Me.Controls.Add(Me.BtnGrassetto)
        Me.Controls.Add(Me.varb)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Btninizia)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BtnAnnulla)
        Me.Controls.Add(Me.TxtNick)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FrmPrincipale"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GrbColore.ResumeLayout(False)
        Me.GrbColore.PerformLayout()
        Me.GrbSfuma.ResumeLayout(False)
        Me.GrbSfuma.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TxtNick As System.Windows.Forms.TextBox
    Friend WithEvents BtnAnnulla As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Btninizia As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Txttruzz As System.Windows.Forms.TextBox
    Friend WithEvents txtcontrario As System.Windows.Forms.TextBox
    Friend WithEvents Txthash As System.Windows.Forms.TextBox
    Friend WithEvents txthaxxor As System.Windows.Forms.TextBox
    Friend WithEvents txtchanged As System.Windows.Forms.TextBox
    Friend WithEvents txtoldo As System.Windows.Forms.TextBox
    Friend WithEvents txtegipt As System.Windows.Forms.TextBox
    Friend WithEvents Txttechno As System.Windows.Forms.TextBox
    Friend WithEvents txtball As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtNick2 As System.Windows.Forms.TextBox
    Friend WithEvents varb As System.Windows.Forms.TextBox
    Friend WithEvents LstCrc2 As System.Windows.Forms.ListBox
    Friend WithEvents LstCrc1 As System.Windows.Forms.ListBox
    Friend WithEvents BtnGrassetto As System.Windows.Forms.Button
    Friend WithEvents BtnCorsivo As System.Windows.Forms.Button
    Friend WithEvents BtnSbarra As System.Windows.Forms.Button
    Friend WithEvents BtnSottolinea As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GrbColore As System.Windows.Forms.GroupBox
    Friend WithEvents Txtcol2 As System.Windows.Forms.TextBox
    Friend WithEvents Lblcolore As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BtnScegliCol As System.Windows.Forms.Button
    Friend WithEvents Txtcol1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GrbSfuma As System.Windows.Forms.GroupBox
    Friend WithEvents Lblsfuma2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TxtSfuma2 As System.Windows.Forms.TextBox
    Friend WithEvents Lblsfuma1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TxtSfuma1 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents BtnSfumato As System.Windows.Forms.Button
    Friend WithEvents BtnColorato As System.Windows.Forms.Button
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtCodice As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents html As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Lblvirg As System.Windows.Forms.Label
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser

End Class
