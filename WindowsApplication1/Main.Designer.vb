<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.SouborToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NovýToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PřihláškaKNemocenskémuPojištěníToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OtevřítToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.JménoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UložitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PřidatFormulářToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KonecToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ÚpravyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VymazatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VymazatVšeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VyjmoutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KopírovatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VložitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.LightGray
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SouborToolStripMenuItem, Me.ÚpravyToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(907, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'SouborToolStripMenuItem
        '
        Me.SouborToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NovýToolStripMenuItem, Me.OtevřítToolStripMenuItem, Me.UložitToolStripMenuItem, Me.KonecToolStripMenuItem})
        Me.SouborToolStripMenuItem.Name = "SouborToolStripMenuItem"
        Me.SouborToolStripMenuItem.Size = New System.Drawing.Size(53, 20)
        Me.SouborToolStripMenuItem.Text = "Soubor"
        '
        'NovýToolStripMenuItem
        '
        Me.NovýToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PřihláškaKNemocenskémuPojištěníToolStripMenuItem})
        Me.NovýToolStripMenuItem.Name = "NovýToolStripMenuItem"
        Me.NovýToolStripMenuItem.Size = New System.Drawing.Size(108, 22)
        Me.NovýToolStripMenuItem.Text = "Nový"
        '
        'PřihláškaKNemocenskémuPojištěníToolStripMenuItem
        '
        Me.PřihláškaKNemocenskémuPojištěníToolStripMenuItem.Name = "PřihláškaKNemocenskémuPojištěníToolStripMenuItem"
        Me.PřihláškaKNemocenskémuPojištěníToolStripMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.PřihláškaKNemocenskémuPojištěníToolStripMenuItem.Text = "Přihláška k nemocenskému pojištění"
        '
        'OtevřítToolStripMenuItem
        '
        Me.OtevřítToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.JménoToolStripMenuItem})
        Me.OtevřítToolStripMenuItem.Name = "OtevřítToolStripMenuItem"
        Me.OtevřítToolStripMenuItem.Size = New System.Drawing.Size(108, 22)
        Me.OtevřítToolStripMenuItem.Text = "Otevřít"
        '
        'JménoToolStripMenuItem
        '
        Me.JménoToolStripMenuItem.Name = "JménoToolStripMenuItem"
        Me.JménoToolStripMenuItem.Size = New System.Drawing.Size(105, 22)
        Me.JménoToolStripMenuItem.Text = "Jméno"
        '
        'UložitToolStripMenuItem
        '
        Me.UložitToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PřidatFormulářToolStripMenuItem})
        Me.UložitToolStripMenuItem.Name = "UložitToolStripMenuItem"
        Me.UložitToolStripMenuItem.Size = New System.Drawing.Size(108, 22)
        Me.UložitToolStripMenuItem.Text = "Uložit"
        '
        'PřidatFormulářToolStripMenuItem
        '
        Me.PřidatFormulářToolStripMenuItem.Name = "PřidatFormulářToolStripMenuItem"
        Me.PřidatFormulářToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.PřidatFormulářToolStripMenuItem.Text = "Přidat formulář"
        '
        'KonecToolStripMenuItem
        '
        Me.KonecToolStripMenuItem.Name = "KonecToolStripMenuItem"
        Me.KonecToolStripMenuItem.Size = New System.Drawing.Size(108, 22)
        Me.KonecToolStripMenuItem.Text = "Zavřít"
        '
        'ÚpravyToolStripMenuItem
        '
        Me.ÚpravyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VymazatToolStripMenuItem, Me.VyjmoutToolStripMenuItem, Me.KopírovatToolStripMenuItem, Me.VložitToolStripMenuItem})
        Me.ÚpravyToolStripMenuItem.Name = "ÚpravyToolStripMenuItem"
        Me.ÚpravyToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.ÚpravyToolStripMenuItem.Text = "Úpravy"
        '
        'VymazatToolStripMenuItem
        '
        Me.VymazatToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VymazatVšeToolStripMenuItem})
        Me.VymazatToolStripMenuItem.Name = "VymazatToolStripMenuItem"
        Me.VymazatToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.VymazatToolStripMenuItem.Text = "Vymazat"
        '
        'VymazatVšeToolStripMenuItem
        '
        Me.VymazatVšeToolStripMenuItem.Name = "VymazatVšeToolStripMenuItem"
        Me.VymazatVšeToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.VymazatVšeToolStripMenuItem.Text = "Vymazat vše"
        '
        'VyjmoutToolStripMenuItem
        '
        Me.VyjmoutToolStripMenuItem.Name = "VyjmoutToolStripMenuItem"
        Me.VyjmoutToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.VyjmoutToolStripMenuItem.Text = "Vyjmout"
        '
        'KopírovatToolStripMenuItem
        '
        Me.KopírovatToolStripMenuItem.Name = "KopírovatToolStripMenuItem"
        Me.KopírovatToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.KopírovatToolStripMenuItem.Text = "Kopírovat"
        '
        'VložitToolStripMenuItem
        '
        Me.VložitToolStripMenuItem.Name = "VložitToolStripMenuItem"
        Me.VložitToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.VložitToolStripMenuItem.Text = "Vložit"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackgroundImage = CType(resources.GetObject("ToolStrip1.BackgroundImage"), System.Drawing.Image)
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(907, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "ToolStripButton2"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "ToolStripButton3"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 493)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(907, 22)
        Me.StatusStrip1.TabIndex = 3
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 17)
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(907, 515)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Main"
        Me.Text = "Form1"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents SouborToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NovýToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PřihláškaKNemocenskémuPojištěníToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UložitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KonecToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÚpravyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VymazatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VymazatVšeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VyjmoutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KopírovatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VložitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents OtevřítToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JménoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PřidatFormulářToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel

End Class
