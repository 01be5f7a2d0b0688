<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mainForm))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.kisilertxt = New System.Windows.Forms.TextBox
        Me.masaustutxt = New System.Windows.Forms.TextBox
        Me.belgelerimtxt = New System.Windows.Forms.TextBox
        Me.yuklemelertxt = New System.Windows.Forms.TextBox
        Me.favorilertxt = New System.Windows.Forms.TextBox
        Me.baglantitxt = New System.Windows.Forms.TextBox
        Me.muziktxt = New System.Windows.Forms.TextBox
        Me.resimtxt = New System.Windows.Forms.TextBox
        Me.oyuntxt = New System.Windows.Forms.TextBox
        Me.aramatxt = New System.Windows.Forms.TextBox
        Me.videotxt = New System.Windows.Forms.TextBox
        Me.kisilerbul = New System.Windows.Forms.Button
        Me.masaustubul = New System.Windows.Forms.Button
        Me.belgelerimbul = New System.Windows.Forms.Button
        Me.yuklemelerbul = New System.Windows.Forms.Button
        Me.favorilerbul = New System.Windows.Forms.Button
        Me.baglantibul = New System.Windows.Forms.Button
        Me.muzikbul = New System.Windows.Forms.Button
        Me.resimbul = New System.Windows.Forms.Button
        Me.oyunbul = New System.Windows.Forms.Button
        Me.aramabul = New System.Windows.Forms.Button
        Me.videobul = New System.Windows.Forms.Button
        Me.kisilersfr = New System.Windows.Forms.Button
        Me.masaustusfr = New System.Windows.Forms.Button
        Me.belgelerimsfr = New System.Windows.Forms.Button
        Me.yuklemelersfr = New System.Windows.Forms.Button
        Me.favorilersfr = New System.Windows.Forms.Button
        Me.baglantisfr = New System.Windows.Forms.Button
        Me.muziksfr = New System.Windows.Forms.Button
        Me.resimsfr = New System.Windows.Forms.Button
        Me.oyunsfr = New System.Windows.Forms.Button
        Me.aramasfr = New System.Windows.Forms.Button
        Me.videosfr = New System.Windows.Forms.Button
        Me.sifirla = New System.Windows.Forms.Button
        Me.uygula = New System.Windows.Forms.Button
        Me.gerial = New System.Windows.Forms.Button
        Me.kisilergrl = New System.Windows.Forms.Button
        Me.masaustugrl = New System.Windows.Forms.Button
        Me.belgelerimgrl = New System.Windows.Forms.Button
        Me.yuklemelergrl = New System.Windows.Forms.Button
        Me.favorilergrl = New System.Windows.Forms.Button
        Me.baglantigrl = New System.Windows.Forms.Button
        Me.muzikgrl = New System.Windows.Forms.Button
        Me.resimgrl = New System.Windows.Forms.Button
        Me.oyunlargrl = New System.Windows.Forms.Button
        Me.aramagrl = New System.Windows.Forms.Button
        Me.videogrl = New System.Windows.Forms.Button
        Me.Label12 = New System.Windows.Forms.Label
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.yardimLabel = New System.Windows.Forms.Label
        Me.yardimBtn = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'kisilertxt
        '
        Me.kisilertxt.BackColor = System.Drawing.Color.White
        Me.kisilertxt.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Me.kisilertxt, "kisilertxt")
        Me.kisilertxt.Name = "kisilertxt"
        '
        'masaustutxt
        '
        Me.masaustutxt.BackColor = System.Drawing.Color.White
        Me.masaustutxt.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Me.masaustutxt, "masaustutxt")
        Me.masaustutxt.Name = "masaustutxt"
        '
        'belgelerimtxt
        '
        Me.belgelerimtxt.BackColor = System.Drawing.Color.White
        Me.belgelerimtxt.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Me.belgelerimtxt, "belgelerimtxt")
        Me.belgelerimtxt.Name = "belgelerimtxt"
        '
        'yuklemelertxt
        '
        Me.yuklemelertxt.BackColor = System.Drawing.Color.White
        Me.yuklemelertxt.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Me.yuklemelertxt, "yuklemelertxt")
        Me.yuklemelertxt.Name = "yuklemelertxt"
        '
        'favorilertxt
        '
        Me.favorilertxt.BackColor = System.Drawing.Color.White
        Me.favorilertxt.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Me.favorilertxt, "favorilertxt")
        Me.favorilertxt.Name = "favorilertxt"
        '
        'baglantitxt
        '
        Me.baglantitxt.BackColor = System.Drawing.Color.White
        Me.baglantitxt.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Me.baglantitxt, "baglantitxt")
        Me.baglantitxt.Name = "baglantitxt"
        '
        'muziktxt
        '
        Me.muziktxt.BackColor = System.Drawing.Color.White
        Me.muziktxt.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Me.muziktxt, "muziktxt")
        Me.muziktxt.Name = "muziktxt"
        '
        'resimtxt
        '
        Me.resimtxt.BackColor = System.Drawing.Color.White
        Me.resimtxt.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Me.resimtxt, "resimtxt")
        Me.resimtxt.Name = "resimtxt"
        '
        'oyuntxt
        '
        Me.oyuntxt.BackColor = System.Drawing.Color.White
        Me.oyuntxt.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Me.oyuntxt, "oyuntxt")
        Me.oyuntxt.Name = "oyuntxt"
        '
        'aramatxt
        '
        Me.aramatxt.BackColor = System.Drawing.Color.White
        Me.aramatxt.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Me.aramatxt, "aramatxt")
        Me.aramatxt.Name = "aramatxt"
        '
        'videotxt
        '
        Me.videotxt.BackColor = System.Drawing.Color.White
        Me.videotxt.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Me.videotxt, "videotxt")
        Me.videotxt.Name = "videotxt"
        '
        'kisilerbul
        '
        resources.ApplyResources(Me.kisilerbul, "kisilerbul")
        Me.kisilerbul.Cursor = System.Windows.Forms.Cursors.Hand
        Me.kisilerbul.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.kisilerbul.FlatAppearance.BorderSize = 0
        Me.kisilerbul.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.kisilerbul.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Control
        Me.kisilerbul.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
        Me.kisilerbul.Name = "kisilerbul"
        '
        'masaustubul
        '
        resources.ApplyResources(Me.masaustubul, "masaustubul")
        Me.masaustubul.Cursor = System.Windows.Forms.Cursors.Hand
        Me.masaustubul.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.masaustubul.FlatAppearance.BorderSize = 0
        Me.masaustubul.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.masaustubul.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Control
        Me.masaustubul.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
        Me.masaustubul.Name = "masaustubul"
        '
        'belgelerimbul
        '
        resources.ApplyResources(Me.belgelerimbul, "belgelerimbul")
        Me.belgelerimbul.Cursor = System.Windows.Forms.Cursors.Hand
        Me.belgelerimbul.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.belgelerimbul.FlatAppearance.BorderSize = 0
        Me.belgelerimbul.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.belgelerimbul.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Control
        Me.belgelerimbul.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
        Me.belgelerimbul.Name = "belgelerimbul"
        '
        'yuklemelerbul
        '
        resources.ApplyResources(Me.yuklemelerbul, "yuklemelerbul")
        Me.yuklemelerbul.Cursor = System.Windows.Forms.Cursors.Hand
        Me.yuklemelerbul.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.yuklemelerbul.FlatAppearance.BorderSize = 0
        Me.yuklemelerbul.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.yuklemelerbul.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Control
        Me.yuklemelerbul.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
        Me.yuklemelerbul.Name = "yuklemelerbul"
        '
        'favorilerbul
        '
        resources.ApplyResources(Me.favorilerbul, "favorilerbul")
        Me.favorilerbul.Cursor = System.Windows.Forms.Cursors.Hand
        Me.favorilerbul.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.favorilerbul.FlatAppearance.BorderSize = 0
        Me.favorilerbul.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.favorilerbul.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Control
        Me.favorilerbul.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
        Me.favorilerbul.Name = "favorilerbul"
        '
        'baglantibul
        '
        resources.ApplyResources(Me.baglantibul, "baglantibul")
        Me.baglantibul.Cursor = System.Windows.Forms.Cursors.Hand
        Me.baglantibul.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.baglantibul.FlatAppearance.BorderSize = 0
        Me.baglantibul.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.baglantibul.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Control
        Me.baglantibul.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
        Me.baglantibul.Name = "baglantibul"
        '
        'muzikbul
        '
        resources.ApplyResources(Me.muzikbul, "muzikbul")
        Me.muzikbul.Cursor = System.Windows.Forms.Cursors.Hand
        Me.muzikbul.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.muzikbul.FlatAppearance.BorderSize = 0
        Me.muzikbul.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.muzikbul.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Control
        Me.muzikbul.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
        Me.muzikbul.Name = "muzikbul"
        '
        'resimbul
        '
        resources.ApplyResources(Me.resimbul, "resimbul")
        Me.resimbul.Cursor = System.Windows.Forms.Cursors.Hand
        Me.resimbul.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.resimbul.FlatAppearance.BorderSize = 0
        Me.resimbul.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.resimbul.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Control
        Me.resimbul.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
        Me.resimbul.Name = "resimbul"
        '
        'oyunbul
        '
        resources.ApplyResources(Me.oyunbul, "oyunbul")
        Me.oyunbul.Cursor = System.Windows.Forms.Cursors.Hand
        Me.oyunbul.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.oyunbul.FlatAppearance.BorderSize = 0
        Me.oyunbul.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.oyunbul.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Control
        Me.oyunbul.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
        Me.oyunbul.Name = "oyunbul"
        '
        'aramabul
        '
        resources.ApplyResources(Me.aramabul, "aramabul")
        Me.aramabul.Cursor = System.Windows.Forms.Cursors.Hand
        Me.aramabul.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.aramabul.FlatAppearance.BorderSize = 0
        Me.aramabul.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.aramabul.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Control
        Me.aramabul.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
        Me.aramabul.Name = "aramabul"
        '
        'videobul
        '
        resources.ApplyResources(Me.videobul, "videobul")
        Me.videobul.Cursor = System.Windows.Forms.Cursors.Hand
        Me.videobul.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.videobul.FlatAppearance.BorderSize = 0
        Me.videobul.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.videobul.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Control
        Me.videobul.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
        Me.videobul.Name = "videobul"
        '
        'kisilersfr
        '
        resources.ApplyResources(Me.kisilersfr, "kisilersfr")
        Me.kisilersfr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.kisilersfr.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.kisilersfr.FlatAppearance.BorderSize = 0
        Me.kisilersfr.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.kisilersfr.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Control
        Me.kisilersfr.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
        Me.kisilersfr.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kisilersfr.Name = "kisilersfr"
        '
        'masaustusfr
        '
        resources.ApplyResources(Me.masaustusfr, "masaustusfr")
        Me.masaustusfr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.masaustusfr.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.masaustusfr.FlatAppearance.BorderSize = 0
        Me.masaustusfr.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.masaustusfr.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Control
        Me.masaustusfr.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
        Me.masaustusfr.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.masaustusfr.Name = "masaustusfr"
        '
        'belgelerimsfr
        '
        resources.ApplyResources(Me.belgelerimsfr, "belgelerimsfr")
        Me.belgelerimsfr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.belgelerimsfr.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.belgelerimsfr.FlatAppearance.BorderSize = 0
        Me.belgelerimsfr.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.belgelerimsfr.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Control
        Me.belgelerimsfr.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
        Me.belgelerimsfr.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.belgelerimsfr.Name = "belgelerimsfr"
        '
        'yuklemelersfr
        '
        resources.ApplyResources(Me.yuklemelersfr, "yuklemelersfr")
        Me.yuklemelersfr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.yuklemelersfr.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.yuklemelersfr.FlatAppearance.BorderSize = 0
        Me.yuklemelersfr.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.yuklemelersfr.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Control
        Me.yuklemelersfr.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
        Me.yuklemelersfr.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.yuklemelersfr.Name = "yuklemelersfr"
        '
        'favorilersfr
        '
        resources.ApplyResources(Me.favorilersfr, "favorilersfr")
        Me.favorilersfr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.favorilersfr.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.favorilersfr.FlatAppearance.BorderSize = 0
        Me.favorilersfr.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.favorilersfr.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Control
        Me.favorilersfr.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
        Me.favorilersfr.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.favorilersfr.Name = "favorilersfr"
        '
        'baglantisfr
        '
        resources.ApplyResources(Me.baglantisfr, "baglantisfr")
        Me.baglantisfr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.baglantisfr.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.baglantisfr.FlatAppearance.BorderSize = 0
        Me.baglantisfr.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.baglantisfr.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Control
        Me.baglantisfr.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
        Me.baglantisfr.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.baglantisfr.Name = "baglantisfr"
        '
        'muziksfr
        '
        resources.ApplyResources(Me.muziksfr, "muziksfr")
        Me.muziksfr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.muziksfr.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.muziksfr.FlatAppearance.BorderSize = 0
        Me.muziksfr.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.muziksfr.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Control
        Me.muziksfr.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
        Me.muziksfr.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.muziksfr.Name = "muziksfr"
        '
        'resimsfr
        '
        resources.ApplyResources(Me.resimsfr, "resimsfr")
        Me.resimsfr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.resimsfr.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.resimsfr.FlatAppearance.BorderSize = 0
        Me.resimsfr.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.resimsfr.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Control
        Me.resimsfr.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
        Me.resimsfr.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.resimsfr.Name = "resimsfr"
        '
        'oyunsfr
        '
        resources.ApplyResources(Me.oyunsfr, "oyunsfr")
        Me.oyunsfr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.oyunsfr.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.oyunsfr.FlatAppearance.BorderSize = 0
        Me.oyunsfr.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.oyunsfr.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Control
        Me.oyunsfr.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
        Me.oyunsfr.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.oyunsfr.Name = "oyunsfr"
        '
        'aramasfr
        '
        resources.ApplyResources(Me.aramasfr, "aramasfr")
        Me.aramasfr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.aramasfr.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.aramasfr.FlatAppearance.BorderSize = 0
        Me.aramasfr.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.aramasfr.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Control
        Me.aramasfr.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
        Me.aramasfr.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.aramasfr.Name = "aramasfr"
        '
        'videosfr
        '
        resources.ApplyResources(Me.videosfr, "videosfr")
        Me.videosfr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.videosfr.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.videosfr.FlatAppearance.BorderSize = 0
        Me.videosfr.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.videosfr.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Control
        Me.videosfr.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
        Me.videosfr.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.videosfr.Name = "videosfr"
        '
        'sifirla
        '
        resources.ApplyResources(Me.sifirla, "sifirla")
        Me.sifirla.Name = "sifirla"
        Me.sifirla.UseVisualStyleBackColor = True
        '
        'uygula
        '
        resources.ApplyResources(Me.uygula, "uygula")
        Me.uygula.Name = "uygula"
        Me.uygula.UseVisualStyleBackColor = True
        '
        'gerial
        '
        resources.ApplyResources(Me.gerial, "gerial")
        Me.gerial.Name = "gerial"
        Me.gerial.UseVisualStyleBackColor = True
        '
        'kisilergrl
        '
        resources.ApplyResources(Me.kisilergrl, "kisilergrl")
        Me.kisilergrl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.kisilergrl.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.kisilergrl.FlatAppearance.BorderSize = 0
        Me.kisilergrl.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.kisilergrl.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Control
        Me.kisilergrl.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
        Me.kisilergrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kisilergrl.Name = "kisilergrl"
        '
        'masaustugrl
        '
        resources.ApplyResources(Me.masaustugrl, "masaustugrl")
        Me.masaustugrl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.masaustugrl.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.masaustugrl.FlatAppearance.BorderSize = 0
        Me.masaustugrl.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.masaustugrl.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Control
        Me.masaustugrl.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
        Me.masaustugrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.masaustugrl.Name = "masaustugrl"
        '
        'belgelerimgrl
        '
        resources.ApplyResources(Me.belgelerimgrl, "belgelerimgrl")
        Me.belgelerimgrl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.belgelerimgrl.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.belgelerimgrl.FlatAppearance.BorderSize = 0
        Me.belgelerimgrl.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.belgelerimgrl.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Control
        Me.belgelerimgrl.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
        Me.belgelerimgrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.belgelerimgrl.Name = "belgelerimgrl"
        '
        'yuklemelergrl
        '
        resources.ApplyResources(Me.yuklemelergrl, "yuklemelergrl")
        Me.yuklemelergrl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.yuklemelergrl.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.yuklemelergrl.FlatAppearance.BorderSize = 0
        Me.yuklemelergrl.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.yuklemelergrl.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Control
        Me.yuklemelergrl.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
        Me.yuklemelergrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.yuklemelergrl.Name = "yuklemelergrl"
        '
        'favorilergrl
        '
        resources.ApplyResources(Me.favorilergrl, "favorilergrl")
        Me.favorilergrl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.favorilergrl.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.favorilergrl.FlatAppearance.BorderSize = 0
        Me.favorilergrl.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.favorilergrl.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Control
        Me.favorilergrl.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
        Me.favorilergrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.favorilergrl.Name = "favorilergrl"
        '
        'baglantigrl
        '
        resources.ApplyResources(Me.baglantigrl, "baglantigrl")
        Me.baglantigrl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.baglantigrl.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.baglantigrl.FlatAppearance.BorderSize = 0
        Me.baglantigrl.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.baglantigrl.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Control
        Me.baglantigrl.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
        Me.baglantigrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.baglantigrl.Name = "baglantigrl"
        '
        'muzikgrl
        '
        resources.ApplyResources(Me.muzikgrl, "muzikgrl")
        Me.muzikgrl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.muzikgrl.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.muzikgrl.FlatAppearance.BorderSize = 0
        Me.muzikgrl.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.muzikgrl.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Control
        Me.muzikgrl.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
        Me.muzikgrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.muzikgrl.Name = "muzikgrl"
        '
        'resimgrl
        '
        resources.ApplyResources(Me.resimgrl, "resimgrl")
        Me.resimgrl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.resimgrl.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.resimgrl.FlatAppearance.BorderSize = 0
        Me.resimgrl.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.resimgrl.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Control
        Me.resimgrl.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
        Me.resimgrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.resimgrl.Name = "resimgrl"
        '
        'oyunlargrl
        '
        resources.ApplyResources(Me.oyunlargrl, "oyunlargrl")
        Me.oyunlargrl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.oyunlargrl.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.oyunlargrl.FlatAppearance.BorderSize = 0
        Me.oyunlargrl.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.oyunlargrl.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Control
        Me.oyunlargrl.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
        Me.oyunlargrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.oyunlargrl.Name = "oyunlargrl"
        '
        'aramagrl
        '
        resources.ApplyResources(Me.aramagrl, "aramagrl")
        Me.aramagrl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.aramagrl.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.aramagrl.FlatAppearance.BorderSize = 0
        Me.aramagrl.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.aramagrl.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Control
        Me.aramagrl.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
        Me.aramagrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.aramagrl.Name = "aramagrl"
        '
        'videogrl
        '
        resources.ApplyResources(Me.videogrl, "videogrl")
        Me.videogrl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.videogrl.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.videogrl.FlatAppearance.BorderSize = 0
        Me.videogrl.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.videogrl.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Control
        Me.videogrl.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
        Me.videogrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.videogrl.Name = "videogrl"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'Button12
        '
        resources.ApplyResources(Me.Button12, "Button12")
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.Button12.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Control
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
        Me.Button12.Name = "Button12"
        '
        'Button13
        '
        resources.ApplyResources(Me.Button13, "Button13")
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.Button13.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Control
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
        Me.Button13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button13.Name = "Button13"
        '
        'Button14
        '
        resources.ApplyResources(Me.Button14, "Button14")
        Me.Button14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button14.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.Button14.FlatAppearance.BorderSize = 0
        Me.Button14.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.Button14.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Control
        Me.Button14.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
        Me.Button14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button14.Name = "Button14"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'yardimLabel
        '
        resources.ApplyResources(Me.yardimLabel, "yardimLabel")
        Me.yardimLabel.Cursor = System.Windows.Forms.Cursors.Help
        Me.yardimLabel.Name = "yardimLabel"
        '
        'yardimBtn
        '
        resources.ApplyResources(Me.yardimBtn, "yardimBtn")
        Me.yardimBtn.Cursor = System.Windows.Forms.Cursors.Help
        Me.yardimBtn.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.yardimBtn.FlatAppearance.BorderSize = 0
        Me.yardimBtn.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.yardimBtn.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Control
        Me.yardimBtn.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
        Me.yardimBtn.Name = "yardimBtn"
        '
        'mainForm
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Controls.Add(Me.gerial)
        Me.Controls.Add(Me.uygula)
        Me.Controls.Add(Me.sifirla)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.videogrl)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.videosfr)
        Me.Controls.Add(Me.yardimBtn)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.videobul)
        Me.Controls.Add(Me.aramagrl)
        Me.Controls.Add(Me.aramasfr)
        Me.Controls.Add(Me.aramabul)
        Me.Controls.Add(Me.oyunlargrl)
        Me.Controls.Add(Me.oyunsfr)
        Me.Controls.Add(Me.oyunbul)
        Me.Controls.Add(Me.resimgrl)
        Me.Controls.Add(Me.resimsfr)
        Me.Controls.Add(Me.resimbul)
        Me.Controls.Add(Me.muzikgrl)
        Me.Controls.Add(Me.muziksfr)
        Me.Controls.Add(Me.muzikbul)
        Me.Controls.Add(Me.baglantigrl)
        Me.Controls.Add(Me.baglantisfr)
        Me.Controls.Add(Me.baglantibul)
        Me.Controls.Add(Me.favorilergrl)
        Me.Controls.Add(Me.favorilersfr)
        Me.Controls.Add(Me.favorilerbul)
        Me.Controls.Add(Me.yuklemelergrl)
        Me.Controls.Add(Me.yuklemelersfr)
        Me.Controls.Add(Me.yuklemelerbul)
        Me.Controls.Add(Me.belgelerimgrl)
        Me.Controls.Add(Me.belgelerimsfr)
        Me.Controls.Add(Me.belgelerimbul)
        Me.Controls.Add(Me.masaustugrl)
        Me.Controls.Add(Me.masaustusfr)
        Me.Controls.Add(Me.masaustubul)
        Me.Controls.Add(Me.kisilergrl)
        Me.Controls.Add(Me.kisilersfr)
        Me.Controls.Add(Me.kisilerbul)
        Me.Controls.Add(Me.videotxt)
        Me.Controls.Add(Me.aramatxt)
        Me.Controls.Add(Me.oyuntxt)
        Me.Controls.Add(Me.resimtxt)
        Me.Controls.Add(Me.muziktxt)
        Me.Controls.Add(Me.baglantitxt)
        Me.Controls.Add(Me.favorilertxt)
        Me.Controls.Add(Me.yuklemelertxt)
        Me.Controls.Add(Me.belgelerimtxt)
        Me.Controls.Add(Me.masaustutxt)
        Me.Controls.Add(Me.kisilertxt)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.yardimLabel)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "mainForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents kisilertxt As System.Windows.Forms.TextBox
    Friend WithEvents masaustutxt As System.Windows.Forms.TextBox
    Friend WithEvents belgelerimtxt As System.Windows.Forms.TextBox
    Friend WithEvents yuklemelertxt As System.Windows.Forms.TextBox
    Friend WithEvents favorilertxt As System.Windows.Forms.TextBox
    Friend WithEvents baglantitxt As System.Windows.Forms.TextBox
    Friend WithEvents muziktxt As System.Windows.Forms.TextBox
    Friend WithEvents resimtxt As System.Windows.Forms.TextBox
    Friend WithEvents oyuntxt As System.Windows.Forms.TextBox
    Friend WithEvents aramatxt As System.Windows.Forms.TextBox
    Friend WithEvents videotxt As System.Windows.Forms.TextBox
    Friend WithEvents kisilerbul As System.Windows.Forms.Button
    Friend WithEvents masaustubul As System.Windows.Forms.Button
    Friend WithEvents belgelerimbul As System.Windows.Forms.Button
    Friend WithEvents yuklemelerbul As System.Windows.Forms.Button
    Friend WithEvents favorilerbul As System.Windows.Forms.Button
    Friend WithEvents baglantibul As System.Windows.Forms.Button
    Friend WithEvents muzikbul As System.Windows.Forms.Button
    Friend WithEvents resimbul As System.Windows.Forms.Button
    Friend WithEvents oyunbul As System.Windows.Forms.Button
    Friend WithEvents aramabul As System.Windows.Forms.Button
    Friend WithEvents videobul As System.Windows.Forms.Button
    Friend WithEvents kisilersfr As System.Windows.Forms.Button
    Friend WithEvents masaustusfr As System.Windows.Forms.Button
    Friend WithEvents belgelerimsfr As System.Windows.Forms.Button
    Friend WithEvents yuklemelersfr As System.Windows.Forms.Button
    Friend WithEvents favorilersfr As System.Windows.Forms.Button
    Friend WithEvents baglantisfr As System.Windows.Forms.Button
    Friend WithEvents muziksfr As System.Windows.Forms.Button
    Friend WithEvents resimsfr As System.Windows.Forms.Button
    Friend WithEvents oyunsfr As System.Windows.Forms.Button
    Friend WithEvents aramasfr As System.Windows.Forms.Button
    Friend WithEvents videosfr As System.Windows.Forms.Button
    Friend WithEvents sifirla As System.Windows.Forms.Button
    Friend WithEvents uygula As System.Windows.Forms.Button
    Friend WithEvents gerial As System.Windows.Forms.Button
    Friend WithEvents kisilergrl As System.Windows.Forms.Button
    Friend WithEvents masaustugrl As System.Windows.Forms.Button
    Friend WithEvents belgelerimgrl As System.Windows.Forms.Button
    Friend WithEvents yuklemelergrl As System.Windows.Forms.Button
    Friend WithEvents favorilergrl As System.Windows.Forms.Button
    Friend WithEvents baglantigrl As System.Windows.Forms.Button
    Friend WithEvents muzikgrl As System.Windows.Forms.Button
    Friend WithEvents resimgrl As System.Windows.Forms.Button
    Friend WithEvents oyunlargrl As System.Windows.Forms.Button
    Friend WithEvents aramagrl As System.Windows.Forms.Button
    Friend WithEvents videogrl As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents yardimLabel As System.Windows.Forms.Label
    Friend WithEvents yardimBtn As System.Windows.Forms.Button

End Class
