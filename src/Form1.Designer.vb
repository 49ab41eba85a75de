<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.dateinLabel = New System.Windows.Forms.Label()
        Me.datoutLabel = New System.Windows.Forms.Label()
        Me.allgemeinLabel = New System.Windows.Forms.Label()
        Me.fLabel = New System.Windows.Forms.Label()
        Me.lLabel = New System.Windows.Forms.Label()
        Me.dLabel = New System.Windows.Forms.Label()
        Me.hLabel = New System.Windows.Forms.Label()
        Me.fBox = New System.Windows.Forms.TextBox()
        Me.lBox = New System.Windows.Forms.TextBox()
        Me.dBox = New System.Windows.Forms.TextBox()
        Me.hBox = New System.Windows.Forms.TextBox()
        Me.wlBox = New System.Windows.Forms.TextBox()
        Me.slgBox = New System.Windows.Forms.TextBox()
        Me.rsBox = New System.Windows.Forms.TextBox()
        Me.wlLabel = New System.Windows.Forms.Label()
        Me.sgLabel = New System.Windows.Forms.Label()
        Me.rLabel = New System.Windows.Forms.Label()
        Me.pfBox = New System.Windows.Forms.TextBox()
        Me.uHBox = New System.Windows.Forms.TextBox()
        Me.pfLabel = New System.Windows.Forms.Label()
        Me.vlLabel = New System.Windows.Forms.Label()
        Me.rechnenButton = New System.Windows.Forms.Button()
        Me.endeButton = New System.Windows.Forms.Button()
        Me.rsLabel = New System.Windows.Forms.Label()
        Me.rfBox = New System.Windows.Forms.TextBox()
        Me.bbBox = New System.Windows.Forms.TextBox()
        Me.bblabel = New System.Windows.Forms.Label()
        Me.foBox = New System.Windows.Forms.TextBox()
        Me.folabel = New System.Windows.Forms.Label()
        Me.fuBox = New System.Windows.Forms.TextBox()
        Me.fuLabel = New System.Windows.Forms.Label()
        Me.elLabel = New System.Windows.Forms.Label()
        Me.elBox = New System.Windows.Forms.TextBox()
        Me.vkLabel = New System.Windows.Forms.Label()
        Me.vkBox = New System.Windows.Forms.TextBox()
        Me.wllLabel = New System.Windows.Forms.Label()
        Me.wllBox = New System.Windows.Forms.TextBox()
        Me.heLabel = New System.Windows.Forms.Label()
        Me.heBox = New System.Windows.Forms.TextBox()
        Me.indLabel = New System.Windows.Forms.Label()
        Me.indTextBox = New System.Windows.Forms.TextBox()
        Me.rvBox = New System.Windows.Forms.TextBox()
        Me.rvLabel = New System.Windows.Forms.Label()
        Me.qBox = New System.Windows.Forms.TextBox()
        Me.qLabel = New System.Windows.Forms.Label()
        Me.swrBox = New System.Windows.Forms.TextBox()
        Me.swLabel = New System.Windows.Forms.Label()
        Me.meldeLabel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'dateinLabel
        '
        Me.dateinLabel.AutoSize = True
        Me.dateinLabel.BackColor = System.Drawing.SystemColors.Info
        Me.dateinLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateinLabel.Location = New System.Drawing.Point(11, 90)
        Me.dateinLabel.Name = "dateinLabel"
        Me.dateinLabel.Size = New System.Drawing.Size(128, 24)
        Me.dateinLabel.TabIndex = 0
        Me.dateinLabel.Text = "Dateneingabe"
        '
        'datoutLabel
        '
        Me.datoutLabel.AutoSize = True
        Me.datoutLabel.BackColor = System.Drawing.SystemColors.Info
        Me.datoutLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datoutLabel.Location = New System.Drawing.Point(439, 90)
        Me.datoutLabel.Name = "datoutLabel"
        Me.datoutLabel.Size = New System.Drawing.Size(132, 24)
        Me.datoutLabel.TabIndex = 1
        Me.datoutLabel.Text = "Datenausgabe"
        '
        'allgemeinLabel
        '
        Me.allgemeinLabel.AutoSize = True
        Me.allgemeinLabel.BackColor = System.Drawing.SystemColors.Info
        Me.allgemeinLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.allgemeinLabel.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.allgemeinLabel.Location = New System.Drawing.Point(12, 9)
        Me.allgemeinLabel.Name = "allgemeinLabel"
        Me.allgemeinLabel.Size = New System.Drawing.Size(415, 50)
        Me.allgemeinLabel.TabIndex = 2
        Me.allgemeinLabel.Text = "Berechnung nach SOLLERIX aus CQ-DL 6/83" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Dezimaltrenner mit Komma (,) angeben"
        '
        'fLabel
        '
        Me.fLabel.AutoSize = True
        Me.fLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fLabel.Location = New System.Drawing.Point(11, 119)
        Me.fLabel.Name = "fLabel"
        Me.fLabel.Size = New System.Drawing.Size(178, 20)
        Me.fLabel.TabIndex = 3
        Me.fLabel.Text = "Betriebsfrequenz (MHz)"
        '
        'lLabel
        '
        Me.lLabel.AutoSize = True
        Me.lLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lLabel.Location = New System.Drawing.Point(11, 149)
        Me.lLabel.Name = "lLabel"
        Me.lLabel.Size = New System.Drawing.Size(131, 20)
        Me.lLabel.TabIndex = 4
        Me.lLabel.Text = "Strahlerlänge (m)"
        '
        'dLabel
        '
        Me.dLabel.AutoSize = True
        Me.dLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dLabel.Location = New System.Drawing.Point(11, 179)
        Me.dLabel.Name = "dLabel"
        Me.dLabel.Size = New System.Drawing.Size(142, 20)
        Me.dLabel.TabIndex = 5
        Me.dLabel.Text = "Strahlerdicke (mm)"
        '
        'hLabel
        '
        Me.hLabel.AutoSize = True
        Me.hLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hLabel.Location = New System.Drawing.Point(11, 210)
        Me.hLabel.Name = "hLabel"
        Me.hLabel.Size = New System.Drawing.Size(128, 20)
        Me.hLabel.TabIndex = 6
        Me.hLabel.Text = "Strahlerhöhe (m)"
        '
        'fBox
        '
        Me.fBox.Location = New System.Drawing.Point(209, 119)
        Me.fBox.Name = "fBox"
        Me.fBox.Size = New System.Drawing.Size(110, 20)
        Me.fBox.TabIndex = 7
        Me.fBox.Text = "3.69"
        '
        'lBox
        '
        Me.lBox.Location = New System.Drawing.Point(209, 151)
        Me.lBox.Name = "lBox"
        Me.lBox.Size = New System.Drawing.Size(110, 20)
        Me.lBox.TabIndex = 8
        Me.lBox.Text = "3"
        '
        'dBox
        '
        Me.dBox.Location = New System.Drawing.Point(209, 181)
        Me.dBox.Name = "dBox"
        Me.dBox.Size = New System.Drawing.Size(110, 20)
        Me.dBox.TabIndex = 9
        Me.dBox.Text = "10"
        '
        'hBox
        '
        Me.hBox.Location = New System.Drawing.Point(209, 212)
        Me.hBox.Name = "hBox"
        Me.hBox.Size = New System.Drawing.Size(110, 20)
        Me.hBox.TabIndex = 10
        Me.hBox.Text = "0"
        '
        'wlBox
        '
        Me.wlBox.Location = New System.Drawing.Point(628, 121)
        Me.wlBox.Name = "wlBox"
        Me.wlBox.Size = New System.Drawing.Size(110, 20)
        Me.wlBox.TabIndex = 11
        '
        'slgBox
        '
        Me.slgBox.Location = New System.Drawing.Point(628, 189)
        Me.slgBox.Name = "slgBox"
        Me.slgBox.Size = New System.Drawing.Size(110, 20)
        Me.slgBox.TabIndex = 12
        '
        'rsBox
        '
        Me.rsBox.Location = New System.Drawing.Point(972, 117)
        Me.rsBox.Name = "rsBox"
        Me.rsBox.Size = New System.Drawing.Size(110, 20)
        Me.rsBox.TabIndex = 13
        '
        'wlLabel
        '
        Me.wlLabel.AutoSize = True
        Me.wlLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wlLabel.Location = New System.Drawing.Point(439, 121)
        Me.wlLabel.Name = "wlLabel"
        Me.wlLabel.Size = New System.Drawing.Size(127, 20)
        Me.wlLabel.TabIndex = 14
        Me.wlLabel.Text = "Wellenlänge (m) "
        '
        'sgLabel
        '
        Me.sgLabel.AutoSize = True
        Me.sgLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sgLabel.Location = New System.Drawing.Point(439, 185)
        Me.sgLabel.Name = "sgLabel"
        Me.sgLabel.Size = New System.Drawing.Size(133, 20)
        Me.sgLabel.TabIndex = 15
        Me.sgLabel.Text = "Schlankheitfaktor"
        '
        'rLabel
        '
        Me.rLabel.AutoSize = True
        Me.rLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rLabel.Location = New System.Drawing.Point(792, 149)
        Me.rLabel.Name = "rLabel"
        Me.rLabel.Size = New System.Drawing.Size(143, 20)
        Me.rLabel.TabIndex = 16
        Me.rLabel.Text = "R-Fußpunkt (Ohm)"
        '
        'pfBox
        '
        Me.pfBox.Location = New System.Drawing.Point(976, 397)
        Me.pfBox.Name = "pfBox"
        Me.pfBox.Size = New System.Drawing.Size(110, 20)
        Me.pfBox.TabIndex = 17
        '
        'uHBox
        '
        Me.uHBox.Location = New System.Drawing.Point(976, 432)
        Me.uHBox.Name = "uHBox"
        Me.uHBox.Size = New System.Drawing.Size(110, 20)
        Me.uHBox.TabIndex = 18
        '
        'pfLabel
        '
        Me.pfLabel.AutoSize = True
        Me.pfLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pfLabel.Location = New System.Drawing.Point(768, 395)
        Me.pfLabel.Name = "pfLabel"
        Me.pfLabel.Size = New System.Drawing.Size(189, 20)
        Me.pfLabel.TabIndex = 19
        Me.pfLabel.Text = "Verkürzungkapazität (pF)"
        '
        'vlLabel
        '
        Me.vlLabel.AutoSize = True
        Me.vlLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vlLabel.Location = New System.Drawing.Point(774, 431)
        Me.vlLabel.Name = "vlLabel"
        Me.vlLabel.Size = New System.Drawing.Size(186, 20)
        Me.vlLabel.TabIndex = 20
        Me.vlLabel.Text = "Verlängerungsspule (uH)"
        '
        'rechnenButton
        '
        Me.rechnenButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rechnenButton.Location = New System.Drawing.Point(1053, 487)
        Me.rechnenButton.Name = "rechnenButton"
        Me.rechnenButton.Size = New System.Drawing.Size(86, 38)
        Me.rechnenButton.TabIndex = 21
        Me.rechnenButton.Text = "Rechnen"
        Me.rechnenButton.UseVisualStyleBackColor = True
        '
        'endeButton
        '
        Me.endeButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.endeButton.Location = New System.Drawing.Point(947, 487)
        Me.endeButton.Name = "endeButton"
        Me.endeButton.Size = New System.Drawing.Size(86, 38)
        Me.endeButton.TabIndex = 22
        Me.endeButton.Text = "Ende"
        Me.endeButton.UseVisualStyleBackColor = True
        '
        'rsLabel
        '
        Me.rsLabel.AutoSize = True
        Me.rsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rsLabel.Location = New System.Drawing.Point(792, 117)
        Me.rsLabel.Name = "rsLabel"
        Me.rsLabel.Size = New System.Drawing.Size(143, 20)
        Me.rsLabel.TabIndex = 23
        Me.rsLabel.Text = "R-Strahlung (Ohm)"
        '
        'rfBox
        '
        Me.rfBox.Location = New System.Drawing.Point(972, 152)
        Me.rfBox.Name = "rfBox"
        Me.rfBox.Size = New System.Drawing.Size(110, 20)
        Me.rfBox.TabIndex = 24
        '
        'bbBox
        '
        Me.bbBox.Location = New System.Drawing.Point(972, 257)
        Me.bbBox.Name = "bbBox"
        Me.bbBox.Size = New System.Drawing.Size(110, 20)
        Me.bbBox.TabIndex = 26
        '
        'bblabel
        '
        Me.bblabel.AutoSize = True
        Me.bblabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bblabel.Location = New System.Drawing.Point(788, 257)
        Me.bblabel.Name = "bblabel"
        Me.bblabel.Size = New System.Drawing.Size(134, 20)
        Me.bblabel.TabIndex = 25
        Me.bblabel.Text = "Bandbreite (MHz)"
        '
        'foBox
        '
        Me.foBox.Location = New System.Drawing.Point(972, 292)
        Me.foBox.Name = "foBox"
        Me.foBox.Size = New System.Drawing.Size(110, 20)
        Me.foBox.TabIndex = 28
        '
        'folabel
        '
        Me.folabel.AutoSize = True
        Me.folabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.folabel.Location = New System.Drawing.Point(788, 289)
        Me.folabel.Name = "folabel"
        Me.folabel.Size = New System.Drawing.Size(169, 20)
        Me.folabel.TabIndex = 27
        Me.folabel.Text = "obere Frequenz (MHz)"
        '
        'fuBox
        '
        Me.fuBox.Location = New System.Drawing.Point(972, 327)
        Me.fuBox.Name = "fuBox"
        Me.fuBox.Size = New System.Drawing.Size(110, 20)
        Me.fuBox.TabIndex = 30
        '
        'fuLabel
        '
        Me.fuLabel.AutoSize = True
        Me.fuLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fuLabel.Location = New System.Drawing.Point(788, 321)
        Me.fuLabel.Name = "fuLabel"
        Me.fuLabel.Size = New System.Drawing.Size(174, 20)
        Me.fuLabel.TabIndex = 29
        Me.fuLabel.Text = "untere Frequenz (MHz)"
        '
        'elLabel
        '
        Me.elLabel.AutoSize = True
        Me.elLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elLabel.Location = New System.Drawing.Point(439, 153)
        Me.elLabel.Name = "elLabel"
        Me.elLabel.Size = New System.Drawing.Size(132, 20)
        Me.elLabel.TabIndex = 32
        Me.elLabel.Text = "elektr. Länge (m) "
        '
        'elBox
        '
        Me.elBox.Location = New System.Drawing.Point(628, 155)
        Me.elBox.Name = "elBox"
        Me.elBox.Size = New System.Drawing.Size(110, 20)
        Me.elBox.TabIndex = 31
        '
        'vkLabel
        '
        Me.vkLabel.AutoSize = True
        Me.vkLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vkLabel.Location = New System.Drawing.Point(439, 217)
        Me.vkLabel.Name = "vkLabel"
        Me.vkLabel.Size = New System.Drawing.Size(140, 20)
        Me.vkLabel.TabIndex = 34
        Me.vkLabel.Text = "Verkürzungsfaktor"
        '
        'vkBox
        '
        Me.vkBox.Location = New System.Drawing.Point(628, 223)
        Me.vkBox.Name = "vkBox"
        Me.vkBox.Size = New System.Drawing.Size(110, 20)
        Me.vkBox.TabIndex = 33
        '
        'wllLabel
        '
        Me.wllLabel.AutoSize = True
        Me.wllLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wllLabel.Location = New System.Drawing.Point(439, 252)
        Me.wllLabel.Name = "wllLabel"
        Me.wllLabel.Size = New System.Drawing.Size(182, 20)
        Me.wllLabel.TabIndex = 36
        Me.wllLabel.Text = "Wellenwiderstand (Ohm)"
        '
        'wllBox
        '
        Me.wllBox.Location = New System.Drawing.Point(628, 257)
        Me.wllBox.Name = "wllBox"
        Me.wllBox.Size = New System.Drawing.Size(110, 20)
        Me.wllBox.TabIndex = 35
        '
        'heLabel
        '
        Me.heLabel.AutoSize = True
        Me.heLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.heLabel.Location = New System.Drawing.Point(439, 289)
        Me.heLabel.Name = "heLabel"
        Me.heLabel.Size = New System.Drawing.Size(179, 20)
        Me.heLabel.TabIndex = 38
        Me.heLabel.Text = "effektive Antennenhöhe"
        '
        'heBox
        '
        Me.heBox.Location = New System.Drawing.Point(628, 291)
        Me.heBox.Name = "heBox"
        Me.heBox.Size = New System.Drawing.Size(110, 20)
        Me.heBox.TabIndex = 37
        '
        'indLabel
        '
        Me.indLabel.AutoSize = True
        Me.indLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.indLabel.Location = New System.Drawing.Point(439, 326)
        Me.indLabel.Name = "indLabel"
        Me.indLabel.Size = New System.Drawing.Size(176, 20)
        Me.indLabel.TabIndex = 40
        Me.indLabel.Text = "Induktivität Strahler (uH"
        '
        'indTextBox
        '
        Me.indTextBox.Location = New System.Drawing.Point(628, 325)
        Me.indTextBox.Name = "indTextBox"
        Me.indTextBox.Size = New System.Drawing.Size(110, 20)
        Me.indTextBox.TabIndex = 39
        '
        'rvBox
        '
        Me.rvBox.Location = New System.Drawing.Point(972, 187)
        Me.rvBox.Name = "rvBox"
        Me.rvBox.Size = New System.Drawing.Size(110, 20)
        Me.rvBox.TabIndex = 42
        '
        'rvLabel
        '
        Me.rvLabel.AutoSize = True
        Me.rvLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rvLabel.Location = New System.Drawing.Point(792, 187)
        Me.rvLabel.Name = "rvLabel"
        Me.rvLabel.Size = New System.Drawing.Size(149, 20)
        Me.rvLabel.TabIndex = 41
        Me.rvLabel.Text = "R-Verlust ca. (Ohm)"
        '
        'qBox
        '
        Me.qBox.Location = New System.Drawing.Point(972, 222)
        Me.qBox.Name = "qBox"
        Me.qBox.Size = New System.Drawing.Size(110, 20)
        Me.qBox.TabIndex = 44
        '
        'qLabel
        '
        Me.qLabel.AutoSize = True
        Me.qLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qLabel.Location = New System.Drawing.Point(788, 223)
        Me.qLabel.Name = "qLabel"
        Me.qLabel.Size = New System.Drawing.Size(93, 20)
        Me.qLabel.TabIndex = 43
        Me.qLabel.Text = "Antenngüte"
        '
        'swrBox
        '
        Me.swrBox.Location = New System.Drawing.Point(972, 362)
        Me.swrBox.Name = "swrBox"
        Me.swrBox.Size = New System.Drawing.Size(110, 20)
        Me.swrBox.TabIndex = 46
        '
        'swLabel
        '
        Me.swLabel.AutoSize = True
        Me.swLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.swLabel.Location = New System.Drawing.Point(792, 356)
        Me.swLabel.Name = "swLabel"
        Me.swLabel.Size = New System.Drawing.Size(47, 20)
        Me.swLabel.TabIndex = 45
        Me.swLabel.Text = "SWR"
        '
        'meldeLabel
        '
        Me.meldeLabel.AutoSize = True
        Me.meldeLabel.BackColor = System.Drawing.SystemColors.Control
        Me.meldeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.meldeLabel.ForeColor = System.Drawing.SystemColors.InfoText
        Me.meldeLabel.Location = New System.Drawing.Point(11, 487)
        Me.meldeLabel.Name = "meldeLabel"
        Me.meldeLabel.Size = New System.Drawing.Size(66, 24)
        Me.meldeLabel.TabIndex = 47
        Me.meldeLabel.Text = "Label3"
        Me.meldeLabel.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1152, 559)
        Me.Controls.Add(Me.meldeLabel)
        Me.Controls.Add(Me.swrBox)
        Me.Controls.Add(Me.swLabel)
        Me.Controls.Add(Me.qBox)
        Me.Controls.Add(Me.qLabel)
        Me.Controls.Add(Me.rvBox)
        Me.Controls.Add(Me.rvLabel)
        Me.Controls.Add(Me.indLabel)
        Me.Controls.Add(Me.indTextBox)
        Me.Controls.Add(Me.heLabel)
        Me.Controls.Add(Me.heBox)
        Me.Controls.Add(Me.wllLabel)
        Me.Controls.Add(Me.wllBox)
        Me.Controls.Add(Me.vkLabel)
        Me.Controls.Add(Me.vkBox)
        Me.Controls.Add(Me.elLabel)
        Me.Controls.Add(Me.elBox)
        Me.Controls.Add(Me.fuBox)
        Me.Controls.Add(Me.fuLabel)
        Me.Controls.Add(Me.foBox)
        Me.Controls.Add(Me.folabel)
        Me.Controls.Add(Me.bbBox)
        Me.Controls.Add(Me.bblabel)
        Me.Controls.Add(Me.rfBox)
        Me.Controls.Add(Me.rsLabel)
        Me.Controls.Add(Me.endeButton)
        Me.Controls.Add(Me.rechnenButton)
        Me.Controls.Add(Me.vlLabel)
        Me.Controls.Add(Me.pfLabel)
        Me.Controls.Add(Me.uHBox)
        Me.Controls.Add(Me.pfBox)
        Me.Controls.Add(Me.rLabel)
        Me.Controls.Add(Me.sgLabel)
        Me.Controls.Add(Me.wlLabel)
        Me.Controls.Add(Me.rsBox)
        Me.Controls.Add(Me.slgBox)
        Me.Controls.Add(Me.wlBox)
        Me.Controls.Add(Me.hBox)
        Me.Controls.Add(Me.dBox)
        Me.Controls.Add(Me.lBox)
        Me.Controls.Add(Me.fBox)
        Me.Controls.Add(Me.hLabel)
        Me.Controls.Add(Me.dLabel)
        Me.Controls.Add(Me.lLabel)
        Me.Controls.Add(Me.fLabel)
        Me.Controls.Add(Me.allgemeinLabel)
        Me.Controls.Add(Me.datoutLabel)
        Me.Controls.Add(Me.dateinLabel)
        Me.Name = "Form1"
        Me.Text = "Vertikalantenne fest oder mobil"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents dateinLabel As Label
    Friend WithEvents datoutLabel As Label
    Friend WithEvents allgemeinLabel As Label
    Friend WithEvents fLabel As Label
    Friend WithEvents lLabel As Label
    Friend WithEvents dLabel As Label
    Friend WithEvents hLabel As Label
    Friend WithEvents fBox As TextBox
    Friend WithEvents lBox As TextBox
    Friend WithEvents dBox As TextBox
    Friend WithEvents hBox As TextBox
    Friend WithEvents wlBox As TextBox
    Friend WithEvents slgBox As TextBox
    Friend WithEvents rsBox As TextBox
    Friend WithEvents wlLabel As Label
    Friend WithEvents sgLabel As Label
    Friend WithEvents rLabel As Label
    Friend WithEvents pfBox As TextBox
    Friend WithEvents uHBox As TextBox
    Friend WithEvents pfLabel As Label
    Friend WithEvents vlLabel As Label
    Friend WithEvents rechnenButton As System.Windows.Forms.Button
    Friend WithEvents endeButton As System.Windows.Forms.Button
    Friend WithEvents rsLabel As Label
    Friend WithEvents rfBox As TextBox
    Friend WithEvents bblabel As Label
    Friend WithEvents foBox As TextBox
    Friend WithEvents folabel As Label
    Friend WithEvents fuBox As TextBox
    Friend WithEvents fuLabel As Label
    Friend WithEvents bbBox As TextBox
    Friend WithEvents elLabel As Label
    Friend WithEvents elBox As TextBox
    Friend WithEvents vkLabel As Label
    Friend WithEvents vkBox As TextBox
    Friend WithEvents wllLabel As Label
    Friend WithEvents wllBox As TextBox
    Friend WithEvents heLabel As Label
    Friend WithEvents heBox As TextBox
    Friend WithEvents indLabel As Label
    Friend WithEvents indTextBox As TextBox
    Friend WithEvents rvBox As TextBox
    Friend WithEvents rvLabel As Label
    Friend WithEvents qBox As TextBox
    Friend WithEvents qLabel As Label
    Friend WithEvents swrBox As TextBox
    Friend WithEvents swLabel As Label
    Friend WithEvents meldeLabel As Label
End Class
