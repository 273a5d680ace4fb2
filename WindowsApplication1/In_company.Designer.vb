<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class In_company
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
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.BtnClose = New System.Windows.Forms.Button
        Me.InsuranceCompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BradeDex = New WindowsApplication1.BradeDex
        Me.InsuranceCompanyTableAdapter = New WindowsApplication1.BradeDexTableAdapters.InsuranceCompanyTableAdapter
        Me.CitiesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CitiesTableAdapter = New WindowsApplication1.BradeDexTableAdapters.CitiesTableAdapter
        Me.TableAdapterManager = New WindowsApplication1.BradeDexTableAdapters.TableAdapterManager
        Me.StatesTableAdapter = New WindowsApplication1.BradeDexTableAdapters.StatesTableAdapter
        Me.ZippCodesTableAdapter = New WindowsApplication1.BradeDexTableAdapters.ZippCodesTableAdapter
        Me.StatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZippCodesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FillBy1ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.FillBy1ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.Nazev = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Ulice = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Cp = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Meste = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PSC = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Stat = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Vybrat = New System.Windows.Forms.DataGridViewButtonColumn
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InsuranceCompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BradeDex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CitiesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZippCodesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillBy1ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Nazev, Me.ID, Me.Ulice, Me.Cp, Me.Meste, Me.PSC, Me.Stat, Me.Vybrat})
        Me.DataGridView1.DataSource = Me.InsuranceCompanyBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(0, 25)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(615, 177)
        Me.DataGridView1.TabIndex = 0
        '
        'BtnClose
        '
        Me.BtnClose.Location = New System.Drawing.Point(540, 211)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(75, 23)
        Me.BtnClose.TabIndex = 2
        Me.BtnClose.Text = "Zavřít"
        Me.BtnClose.UseVisualStyleBackColor = True
        '
        'InsuranceCompanyBindingSource
        '
        Me.InsuranceCompanyBindingSource.DataMember = "InsuranceCompany"
        Me.InsuranceCompanyBindingSource.DataSource = Me.BradeDex
        '
        'BradeDex
        '
        Me.BradeDex.DataSetName = "BradeDex"
        Me.BradeDex.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'InsuranceCompanyTableAdapter
        '
        Me.InsuranceCompanyTableAdapter.ClearBeforeFill = True
        '
        'CitiesBindingSource
        '
        Me.CitiesBindingSource.DataMember = "Cities"
        Me.CitiesBindingSource.DataSource = Me.BradeDex
        '
        'CitiesTableAdapter
        '
        Me.CitiesTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.ActivityTypeTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CitiesTableAdapter = Me.CitiesTableAdapter
        Me.TableAdapterManager.EmployersTableAdapter = Nothing
        Me.TableAdapterManager.EmployesTableAdapter = Nothing
        Me.TableAdapterManager.IncomeTypeTableAdapter = Nothing
        Me.TableAdapterManager.InsuranceCompanyTableAdapter = Me.InsuranceCompanyTableAdapter
        Me.TableAdapterManager.MaritalStatussTableAdapter = Nothing
        Me.TableAdapterManager.OSSZTableAdapter = Nothing
        Me.TableAdapterManager.PKNPTableAdapter = Nothing
        Me.TableAdapterManager.PKNPTypeTableAdapter = Nothing
        Me.TableAdapterManager.SexTableAdapter = Nothing
        Me.TableAdapterManager.StatesTableAdapter = Me.StatesTableAdapter
        Me.TableAdapterManager.UpdateOrder = WindowsApplication1.BradeDexTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.ZippCodesTableAdapter = Me.ZippCodesTableAdapter
        '
        'StatesTableAdapter
        '
        Me.StatesTableAdapter.ClearBeforeFill = True
        '
        'ZippCodesTableAdapter
        '
        Me.ZippCodesTableAdapter.ClearBeforeFill = True
        '
        'StatesBindingSource
        '
        Me.StatesBindingSource.DataMember = "States"
        Me.StatesBindingSource.DataSource = Me.BradeDex
        '
        'ZippCodesBindingSource
        '
        Me.ZippCodesBindingSource.DataMember = "ZippCodes"
        Me.ZippCodesBindingSource.DataSource = Me.BradeDex
        '
        'FillBy1ToolStrip1
        '
        Me.FillBy1ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FillBy1ToolStripButton1})
        Me.FillBy1ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.FillBy1ToolStrip1.Name = "FillBy1ToolStrip1"
        Me.FillBy1ToolStrip1.Size = New System.Drawing.Size(635, 25)
        Me.FillBy1ToolStrip1.TabIndex = 4
        Me.FillBy1ToolStrip1.Text = "FillBy1ToolStrip1"
        '
        'FillBy1ToolStripButton1
        '
        Me.FillBy1ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillBy1ToolStripButton1.Name = "FillBy1ToolStripButton1"
        Me.FillBy1ToolStripButton1.Size = New System.Drawing.Size(41, 22)
        Me.FillBy1ToolStripButton1.Text = "FillBy1"
        '
        'Nazev
        '
        Me.Nazev.DataPropertyName = "Name"
        Me.Nazev.HeaderText = "Název"
        Me.Nazev.Name = "Nazev"
        Me.Nazev.Width = 63
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID_InsuranceCompany"
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        Me.ID.Width = 43
        '
        'Ulice
        '
        Me.Ulice.DataPropertyName = "Street"
        Me.Ulice.HeaderText = "Ulice"
        Me.Ulice.Name = "Ulice"
        Me.Ulice.Width = 56
        '
        'Cp
        '
        Me.Cp.DataPropertyName = "HouseNo"
        Me.Cp.HeaderText = "Čp"
        Me.Cp.Name = "Cp"
        Me.Cp.Width = 45
        '
        'Meste
        '
        Me.Meste.DataPropertyName = "UID"
        Me.Meste.HeaderText = "Město"
        Me.Meste.Name = "Meste"
        Me.Meste.Width = 61
        '
        'PSC
        '
        Me.PSC.DataPropertyName = "ZippCode"
        Me.PSC.HeaderText = "PSČ"
        Me.PSC.Name = "PSC"
        Me.PSC.Width = 53
        '
        'Stat
        '
        Me.Stat.DataPropertyName = "ID_State"
        Me.Stat.HeaderText = "Stát"
        Me.Stat.Name = "Stat"
        Me.Stat.Width = 51
        '
        'Vybrat
        '
        Me.Vybrat.HeaderText = "Vybrat"
        Me.Vybrat.Name = "Vybrat"
        Me.Vybrat.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Vybrat.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Vybrat.Width = 62
        '
        'In_company
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(635, 254)
        Me.Controls.Add(Me.FillBy1ToolStrip1)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.DataGridView1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "In_company"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Cizozemské pojišťovny"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InsuranceCompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BradeDex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CitiesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZippCodesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillBy1ToolStrip1.ResumeLayout(False)
        Me.FillBy1ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents BradeDex As WindowsApplication1.BradeDex
    Friend WithEvents InsuranceCompanyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InsuranceCompanyTableAdapter As WindowsApplication1.BradeDexTableAdapters.InsuranceCompanyTableAdapter
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents CitiesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CitiesTableAdapter As WindowsApplication1.BradeDexTableAdapters.CitiesTableAdapter
    Friend WithEvents TableAdapterManager As WindowsApplication1.BradeDexTableAdapters.TableAdapterManager
    Friend WithEvents StatesTableAdapter As WindowsApplication1.BradeDexTableAdapters.StatesTableAdapter
    Friend WithEvents StatesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ZippCodesTableAdapter As WindowsApplication1.BradeDexTableAdapters.ZippCodesTableAdapter
    Friend WithEvents ZippCodesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FillBy1ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents FillBy1ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Nazev As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ulice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Meste As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PSC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Stat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Vybrat As System.Windows.Forms.DataGridViewButtonColumn
End Class
