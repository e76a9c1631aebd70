<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZonnewijzerKompas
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZonnewijzerKompas))
        Me.btnExit = New System.Windows.Forms.Button()
        Me.btnAbout = New System.Windows.Forms.Button()
        Me.lblInvoer = New System.Windows.Forms.Label()
        Me.txtBreedte = New System.Windows.Forms.TextBox()
        Me.lblPhi = New System.Windows.Forms.Label()
        Me.rtbGegevens = New System.Windows.Forms.RichTextBox()
        Me.btnVerder = New System.Windows.Forms.Button()
        Me.lblVerklaringProgramma = New System.Windows.Forms.Label()
        Me.lblAmersfoort = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(31, 12)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 23)
        Me.btnExit.TabIndex = 11
        Me.btnExit.TabStop = False
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnAbout
        '
        Me.btnAbout.Location = New System.Drawing.Point(127, 12)
        Me.btnAbout.Name = "btnAbout"
        Me.btnAbout.Size = New System.Drawing.Size(75, 23)
        Me.btnAbout.TabIndex = 12
        Me.btnAbout.TabStop = False
        Me.btnAbout.Text = "About"
        Me.btnAbout.UseVisualStyleBackColor = True
        '
        'lblInvoer
        '
        Me.lblInvoer.AutoSize = True
        Me.lblInvoer.Location = New System.Drawing.Point(30, 408)
        Me.lblInvoer.Name = "lblInvoer"
        Me.lblInvoer.Size = New System.Drawing.Size(349, 26)
        Me.lblInvoer.TabIndex = 31
        Me.lblInvoer.Text = "Voer de geografische breedte in. Noorderbreedte positief, decimale punt." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Uw coordinaten? " &
    "Zie: https://www.mijncoordinaten.nl"
        '
        'txtBreedte
        '
        Me.txtBreedte.Location = New System.Drawing.Point(159, 444)
        Me.txtBreedte.Name = "txtBreedte"
        Me.txtBreedte.Size = New System.Drawing.Size(43, 20)
        Me.txtBreedte.TabIndex = 1
        Me.txtBreedte.Text = "52.156"
        '
        'lblPhi
        '
        Me.lblPhi.AutoSize = True
        Me.lblPhi.Location = New System.Drawing.Point(40, 448)
        Me.lblPhi.Name = "lblPhi"
        Me.lblPhi.Size = New System.Drawing.Size(73, 13)
        Me.lblPhi.TabIndex = 37
        Me.lblPhi.Text = "BreedteGraad"
        '
        'rtbGegevens
        '
        Me.rtbGegevens.BackColor = System.Drawing.Color.LightGray
        Me.rtbGegevens.Location = New System.Drawing.Point(31, 437)
        Me.rtbGegevens.Name = "rtbGegevens"
        Me.rtbGegevens.Size = New System.Drawing.Size(180, 35)
        Me.rtbGegevens.TabIndex = 38
        Me.rtbGegevens.TabStop = False
        Me.rtbGegevens.Text = ""
        '
        'btnVerder
        '
        Me.btnVerder.Location = New System.Drawing.Point(217, 12)
        Me.btnVerder.Name = "btnVerder"
        Me.btnVerder.Size = New System.Drawing.Size(162, 23)
        Me.btnVerder.TabIndex = 39
        Me.btnVerder.Text = "Tekening maken"
        Me.btnVerder.UseVisualStyleBackColor = True
        '
        'lblVerklaringProgramma
        '
        Me.lblVerklaringProgramma.AutoSize = True
        Me.lblVerklaringProgramma.Location = New System.Drawing.Point(30, 47)
        Me.lblVerklaringProgramma.Name = "lblVerklaringProgramma"
        Me.lblVerklaringProgramma.Size = New System.Drawing.Size(382, 351)
        Me.lblVerklaringProgramma.TabIndex = 40
        Me.lblVerklaringProgramma.Text = resources.GetString("lblVerklaringProgramma.Text")
        '
        'lblAmersfoort
        '
        Me.lblAmersfoort.AutoSize = True
        Me.lblAmersfoort.Location = New System.Drawing.Point(227, 448)
        Me.lblAmersfoort.Name = "lblAmersfoort"
        Me.lblAmersfoort.Size = New System.Drawing.Size(99, 13)
        Me.lblAmersfoort.TabIndex = 41
        Me.lblAmersfoort.Text = "Centrum Amersfoort"
        '
        'ZonnewijzerKompas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(422, 499)
        Me.Controls.Add(Me.lblAmersfoort)
        Me.Controls.Add(Me.lblVerklaringProgramma)
        Me.Controls.Add(Me.btnVerder)
        Me.Controls.Add(Me.txtBreedte)
        Me.Controls.Add(Me.lblPhi)
        Me.Controls.Add(Me.rtbGegevens)
        Me.Controls.Add(Me.lblInvoer)
        Me.Controls.Add(Me.btnAbout)
        Me.Controls.Add(Me.btnExit)
        Me.Name = "ZonnewijzerKompas"
        Me.Text = "ZonnewijzerKompas"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnExit As Button
    Friend WithEvents btnAbout As Button
    Friend WithEvents lblInvoer As Label
    Friend WithEvents txtBreedte As TextBox
    Friend WithEvents lblPhi As Label
    Friend WithEvents rtbGegevens As RichTextBox
    Friend WithEvents btnVerder As Button
    Friend WithEvents lblVerklaringProgramma As Label
    Friend WithEvents lblAmersfoort As Label
End Class
