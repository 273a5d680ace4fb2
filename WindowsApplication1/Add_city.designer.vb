<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Add_city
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
        Me.components = New System.ComponentModel.Container
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.BtnAddZippCoce = New System.Windows.Forms.Button
        Me.TxtNewMesto = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.CmbZippCode = New System.Windows.Forms.ComboBox
        Me.ZippCodesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BradeDex = New WindowsApplication1.BradeDex
        Me.Label2 = New System.Windows.Forms.Label
        Me.RBtCr = New System.Windows.Forms.RadioButton
        Me.RBtOther = New System.Windows.Forms.RadioButton
        Me.CmbState = New System.Windows.Forms.ComboBox
        Me.StatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZippCodesTableAdapter = New WindowsApplication1.BradeDexTableAdapters.ZippCodesTableAdapter
        Me.TableAdapterManager = New WindowsApplication1.BradeDexTableAdapters.TableAdapterManager
        Me.StatesTableAdapter = New WindowsApplication1.BradeDexTableAdapters.StatesTableAdapter
        Me.Label3 = New System.Windows.Forms.Label
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.ZippCodesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BradeDex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 58.52273!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 41.47727!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 73.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BtnAddZippCoce, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(308, 80)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(253, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(108, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(182, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'BtnAddZippCoce
        '
        Me.BtnAddZippCoce.Location = New System.Drawing.Point(3, 3)
        Me.BtnAddZippCoce.Name = "BtnAddZippCoce"
        Me.BtnAddZippCoce.Size = New System.Drawing.Size(99, 23)
        Me.BtnAddZippCoce.TabIndex = 7
        Me.BtnAddZippCoce.Text = "Přidat nové PSČ"
        Me.BtnAddZippCoce.UseVisualStyleBackColor = True
        '
        'TxtNewMesto
        '
        Me.TxtNewMesto.Location = New System.Drawing.Point(12, 52)
        Me.TxtNewMesto.Name = "TxtNewMesto"
        Me.TxtNewMesto.Size = New System.Drawing.Size(268, 20)
        Me.TxtNewMesto.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Město"
        '
        'CmbZippCode
        '
        Me.CmbZippCode.DataSource = Me.ZippCodesBindingSource
        Me.CmbZippCode.DisplayMember = "ZippCode"
        Me.CmbZippCode.FormattingEnabled = True
        Me.CmbZippCode.Location = New System.Drawing.Point(286, 52)
        Me.CmbZippCode.Name = "CmbZippCode"
        Me.CmbZippCode.Size = New System.Drawing.Size(121, 21)
        Me.CmbZippCode.TabIndex = 3
        Me.CmbZippCode.ValueMember = "ID_ZippCode"
        '
        'ZippCodesBindingSource
        '
        Me.ZippCodesBindingSource.DataMember = "ZippCodes"
        Me.ZippCodesBindingSource.DataSource = Me.BradeDex
        '
        'BradeDex
        '
        Me.BradeDex.DataSetName = "BradeDex"
        Me.BradeDex.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(283, 33)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(28, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "PSČ"
        '
        'RBtCr
        '
        Me.RBtCr.AutoSize = True
        Me.RBtCr.Checked = True
        Me.RBtCr.Location = New System.Drawing.Point(12, 13)
        Me.RBtCr.Name = "RBtCr"
        Me.RBtCr.Size = New System.Drawing.Size(106, 17)
        Me.RBtCr.TabIndex = 4
        Me.RBtCr.TabStop = True
        Me.RBtCr.Text = "Česká Republika"
        Me.RBtCr.UseVisualStyleBackColor = True
        '
        'RBtOther
        '
        Me.RBtOther.AutoSize = True
        Me.RBtOther.Location = New System.Drawing.Point(124, 13)
        Me.RBtOther.Name = "RBtOther"
        Me.RBtOther.Size = New System.Drawing.Size(69, 17)
        Me.RBtOther.TabIndex = 4
        Me.RBtOther.Text = "jiný stát..."
        Me.RBtOther.UseVisualStyleBackColor = True
        '
        'CmbState
        '
        Me.CmbState.DataSource = Me.StatesBindingSource
        Me.CmbState.DisplayMember = "State"
        Me.CmbState.FormattingEnabled = True
        Me.CmbState.Location = New System.Drawing.Point(413, 52)
        Me.CmbState.Name = "CmbState"
        Me.CmbState.Size = New System.Drawing.Size(147, 21)
        Me.CmbState.TabIndex = 6
        Me.CmbState.ValueMember = "ID_State"
        '
        'StatesBindingSource
        '
        Me.StatesBindingSource.DataMember = "States"
        Me.StatesBindingSource.DataSource = Me.BradeDex
        '
        'ZippCodesTableAdapter
        '
        Me.ZippCodesTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CitiesTableAdapter = Nothing
        Me.TableAdapterManager.MaritalStatussTableAdapter = Nothing
        Me.TableAdapterManager.StatesTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = WindowsApplication1.BradeDexTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.ZippCodesTableAdapter = Me.ZippCodesTableAdapter
        '
        'StatesTableAdapter
        '
        Me.StatesTableAdapter.ClearBeforeFill = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(410, 33)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(26, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Stát"
        '
        'Add_city
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(573, 121)
        Me.Controls.Add(Me.CmbState)
        Me.Controls.Add(Me.RBtOther)
        Me.Controls.Add(Me.RBtCr)
        Me.Controls.Add(Me.CmbZippCode)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtNewMesto)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Add_city"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Přidat nové město"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.ZippCodesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BradeDex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ZippCodesBindingSource.Sort = "ZippCode"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents TxtNewMesto As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CmbZippCode As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BradeDex As WindowsApplication1.BradeDex
    Friend WithEvents ZippCodesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ZippCodesTableAdapter As WindowsApplication1.BradeDexTableAdapters.ZippCodesTableAdapter
    Friend WithEvents TableAdapterManager As WindowsApplication1.BradeDexTableAdapters.TableAdapterManager
    Friend WithEvents RBtCr As System.Windows.Forms.RadioButton
    Friend WithEvents RBtOther As System.Windows.Forms.RadioButton
    Friend WithEvents CmbState As System.Windows.Forms.ComboBox
    Friend WithEvents StatesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StatesTableAdapter As WindowsApplication1.BradeDexTableAdapters.StatesTableAdapter
    Friend WithEvents BtnAddZippCoce As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
