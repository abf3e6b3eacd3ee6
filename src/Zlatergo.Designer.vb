<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Zlatergo
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Zlatergo))
        Me.gohome = New System.Windows.Forms.Button()
        Me.goback = New System.Windows.Forms.Button()
        Me.goforward = New System.Windows.Forms.Button()
        Me.refresh = New System.Windows.Forms.Button()
        Me.gostop = New System.Windows.Forms.Button()
        Me.google = New System.Windows.Forms.Button()
        Me.searchgoogle = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.rechercher = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ZlatergoNavigateurToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FichierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FermerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'gohome
        '
        Me.gohome.BackColor = System.Drawing.SystemColors.Window
        Me.gohome.Image = CType(resources.GetObject("gohome.Image"), System.Drawing.Image)
        Me.gohome.Location = New System.Drawing.Point(12, 30)
        Me.gohome.Name = "gohome"
        Me.gohome.Size = New System.Drawing.Size(75, 48)
        Me.gohome.TabIndex = 0
        Me.gohome.UseVisualStyleBackColor = False
        '
        'goback
        '
        Me.goback.BackColor = System.Drawing.SystemColors.Window
        Me.goback.Image = CType(resources.GetObject("goback.Image"), System.Drawing.Image)
        Me.goback.Location = New System.Drawing.Point(93, 30)
        Me.goback.Name = "goback"
        Me.goback.Size = New System.Drawing.Size(75, 48)
        Me.goback.TabIndex = 1
        Me.goback.UseVisualStyleBackColor = False
        '
        'goforward
        '
        Me.goforward.BackColor = System.Drawing.SystemColors.Window
        Me.goforward.Image = CType(resources.GetObject("goforward.Image"), System.Drawing.Image)
        Me.goforward.Location = New System.Drawing.Point(174, 30)
        Me.goforward.Name = "goforward"
        Me.goforward.Size = New System.Drawing.Size(75, 48)
        Me.goforward.TabIndex = 2
        Me.goforward.UseVisualStyleBackColor = False
        '
        'refresh
        '
        Me.refresh.BackColor = System.Drawing.SystemColors.Window
        Me.refresh.Image = CType(resources.GetObject("refresh.Image"), System.Drawing.Image)
        Me.refresh.Location = New System.Drawing.Point(1182, 30)
        Me.refresh.Name = "refresh"
        Me.refresh.Size = New System.Drawing.Size(75, 48)
        Me.refresh.TabIndex = 4
        Me.refresh.UseVisualStyleBackColor = False
        '
        'gostop
        '
        Me.gostop.BackColor = System.Drawing.SystemColors.Window
        Me.gostop.Image = CType(resources.GetObject("gostop.Image"), System.Drawing.Image)
        Me.gostop.Location = New System.Drawing.Point(1263, 32)
        Me.gostop.Name = "gostop"
        Me.gostop.Size = New System.Drawing.Size(75, 46)
        Me.gostop.TabIndex = 5
        Me.gostop.UseVisualStyleBackColor = False
        '
        'google
        '
        Me.google.BackColor = System.Drawing.SystemColors.Window
        Me.google.Image = CType(resources.GetObject("google.Image"), System.Drawing.Image)
        Me.google.Location = New System.Drawing.Point(313, 71)
        Me.google.Name = "google"
        Me.google.Size = New System.Drawing.Size(75, 48)
        Me.google.TabIndex = 6
        Me.google.UseVisualStyleBackColor = False
        '
        'searchgoogle
        '
        Me.searchgoogle.BackColor = System.Drawing.SystemColors.Window
        Me.searchgoogle.Image = CType(resources.GetObject("searchgoogle.Image"), System.Drawing.Image)
        Me.searchgoogle.Location = New System.Drawing.Point(995, 71)
        Me.searchgoogle.Name = "searchgoogle"
        Me.searchgoogle.Size = New System.Drawing.Size(75, 48)
        Me.searchgoogle.TabIndex = 7
        Me.searchgoogle.UseVisualStyleBackColor = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(394, 86)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(595, 20)
        Me.TextBox2.TabIndex = 8
        Me.TextBox2.Text = "Rechercher avec Google"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(255, 45)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(840, 20)
        Me.TextBox1.TabIndex = 9
        Me.TextBox1.Text = "www."
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(12, 152)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(1326, 611)
        Me.WebBrowser1.TabIndex = 10
        Me.WebBrowser1.Url = New System.Uri("http://google.be/", System.UriKind.Absolute)
        '
        'rechercher
        '
        Me.rechercher.BackColor = System.Drawing.SystemColors.Window
        Me.rechercher.Image = CType(resources.GetObject("rechercher.Image"), System.Drawing.Image)
        Me.rechercher.Location = New System.Drawing.Point(1101, 30)
        Me.rechercher.Name = "rechercher"
        Me.rechercher.Size = New System.Drawing.Size(75, 48)
        Me.rechercher.TabIndex = 11
        Me.rechercher.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZlatergoNavigateurToolStripMenuItem, Me.FichierToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1350, 24)
        Me.MenuStrip1.TabIndex = 12
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ZlatergoNavigateurToolStripMenuItem
        '
        Me.ZlatergoNavigateurToolStripMenuItem.BackColor = System.Drawing.Color.Orange
        Me.ZlatergoNavigateurToolStripMenuItem.Name = "ZlatergoNavigateurToolStripMenuItem"
        Me.ZlatergoNavigateurToolStripMenuItem.Size = New System.Drawing.Size(234, 20)
        Me.ZlatergoNavigateurToolStripMenuItem.Text = "© 2017 Jean Dupont | Tous Droits Résérvés"
        '
        'FichierToolStripMenuItem
        '
        Me.FichierToolStripMenuItem.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.FichierToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FermerToolStripMenuItem})
        Me.FichierToolStripMenuItem.Name = "FichierToolStripMenuItem"
        Me.FichierToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.FichierToolStripMenuItem.Text = "Fichier"
        '
        'FermerToolStripMenuItem
        '
        Me.FermerToolStripMenuItem.Name = "FermerToolStripMenuItem"
        Me.FermerToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.FermerToolStripMenuItem.Text = "Fermer"
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.SystemColors.Window
        Me.Button9.Image = CType(resources.GetObject("Button9.Image"), System.Drawing.Image)
        Me.Button9.Location = New System.Drawing.Point(12, 86)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(75, 48)
        Me.Button9.TabIndex = 13
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.SystemColors.Window
        Me.Button10.Image = CType(resources.GetObject("Button10.Image"), System.Drawing.Image)
        Me.Button10.Location = New System.Drawing.Point(1263, 86)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(75, 48)
        Me.Button10.TabIndex = 14
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Zlatergo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.ClientSize = New System.Drawing.Size(1350, 729)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.rechercher)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.searchgoogle)
        Me.Controls.Add(Me.google)
        Me.Controls.Add(Me.gostop)
        Me.Controls.Add(Me.refresh)
        Me.Controls.Add(Me.goforward)
        Me.Controls.Add(Me.goback)
        Me.Controls.Add(Me.gohome)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Zlatergo"
        Me.Text = "Zlatergo | Navigateur Web"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gohome As Button
    Friend WithEvents goback As Button
    Friend WithEvents goforward As Button
    Friend WithEvents refresh As Button
    Friend WithEvents gostop As Button
    Friend WithEvents google As Button
    Friend WithEvents searchgoogle As Button
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents WebBrowser1 As WebBrowser
    Friend WithEvents rechercher As Button
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FichierToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FermerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Button9 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents ZlatergoNavigateurToolStripMenuItem As ToolStripMenuItem
End Class
