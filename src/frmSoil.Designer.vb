<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSoil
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSoil))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbSoilsDataSet = New vbSoil02.dbSoilsDataSet()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.SoilTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FrictionAngledegDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LimitStressNmm2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DensitykNm3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WinklerkNm3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataTableAdapter = New vbSoil02.dbSoilsDataSetTableAdapters.dataTableAdapter()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbSoilsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(544, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CloseToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.CloseToolStripMenuItem.Text = "Close"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(24, 20)
        Me.ToolStripMenuItem1.Text = "?"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.AboutToolStripMenuItem.Text = "About ..."
        '
        'BindingSource1
        '
        Me.BindingSource1.DataSource = Me.DbSoilsDataSet
        Me.BindingSource1.Position = 0
        '
        'DbSoilsDataSet
        '
        Me.DbSoilsDataSet.DataSetName = "dbSoilsDataSet"
        Me.DbSoilsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridView1
        '
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SoilTypeDataGridViewTextBoxColumn, Me.FrictionAngledegDataGridViewTextBoxColumn, Me.LimitStressNmm2DataGridViewTextBoxColumn, Me.DensitykNm3DataGridViewTextBoxColumn, Me.WinklerkNm3DataGridViewTextBoxColumn})
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView1.DataSource = Me.DataBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(1, 24)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(542, 226)
        Me.DataGridView1.TabIndex = 2
        '
        'SoilTypeDataGridViewTextBoxColumn
        '
        Me.SoilTypeDataGridViewTextBoxColumn.DataPropertyName = "Soil Type"
        Me.SoilTypeDataGridViewTextBoxColumn.HeaderText = "Soil Type"
        Me.SoilTypeDataGridViewTextBoxColumn.Name = "SoilTypeDataGridViewTextBoxColumn"
        Me.SoilTypeDataGridViewTextBoxColumn.Width = 70
        '
        'FrictionAngledegDataGridViewTextBoxColumn
        '
        Me.FrictionAngledegDataGridViewTextBoxColumn.DataPropertyName = "Friction angle (deg)"
        Me.FrictionAngledegDataGridViewTextBoxColumn.HeaderText = "Friction angle (deg)"
        Me.FrictionAngledegDataGridViewTextBoxColumn.Name = "FrictionAngledegDataGridViewTextBoxColumn"
        Me.FrictionAngledegDataGridViewTextBoxColumn.Width = 90
        '
        'LimitStressNmm2DataGridViewTextBoxColumn
        '
        Me.LimitStressNmm2DataGridViewTextBoxColumn.DataPropertyName = "Limit stress (N/mm2)"
        Me.LimitStressNmm2DataGridViewTextBoxColumn.HeaderText = "Limit stress (N/mm2)"
        Me.LimitStressNmm2DataGridViewTextBoxColumn.Name = "LimitStressNmm2DataGridViewTextBoxColumn"
        Me.LimitStressNmm2DataGridViewTextBoxColumn.Width = 116
        '
        'DensitykNm3DataGridViewTextBoxColumn
        '
        Me.DensitykNm3DataGridViewTextBoxColumn.DataPropertyName = "Density (kN/m3)"
        Me.DensitykNm3DataGridViewTextBoxColumn.HeaderText = "Density (kN/m3)"
        Me.DensitykNm3DataGridViewTextBoxColumn.Name = "DensitykNm3DataGridViewTextBoxColumn"
        '
        'WinklerkNm3DataGridViewTextBoxColumn
        '
        Me.WinklerkNm3DataGridViewTextBoxColumn.DataPropertyName = "Winkler (kN/m3)"
        Me.WinklerkNm3DataGridViewTextBoxColumn.HeaderText = "Winkler (kN/m3)"
        Me.WinklerkNm3DataGridViewTextBoxColumn.Name = "WinklerkNm3DataGridViewTextBoxColumn"
        Me.WinklerkNm3DataGridViewTextBoxColumn.Width = 101
        '
        'DataBindingSource
        '
        Me.DataBindingSource.DataSource = Me.BindingSource1
        Me.DataBindingSource.DataMember = "data"
        '
        'DataTableAdapter
        '
        Me.DataTableAdapter.ClearBeforeFill = True
        '
        'frmSoil
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(544, 262)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmSoil"
        Me.Text = "vbSoil"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbSoilsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DbSoilsDataSet As vbSoil02.dbSoilsDataSet
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataTableAdapter As vbSoil02.dbSoilsDataSetTableAdapters.dataTableAdapter
    Friend WithEvents SoilTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FrictionAngledegDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LimitStressNmm2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DensitykNm3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WinklerkNm3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
