<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMaterialList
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DgvMaterials = New System.Windows.Forms.DataGridView()
        Me.BsMaterials = New System.Windows.Forms.BindingSource(Me.components)
        Me.SpcLayout = New System.Windows.Forms.SplitContainer()
        Me.BtnDeleteMaterial = New System.Windows.Forms.Button()
        Me.BtnAddMaterial = New System.Windows.Forms.Button()
        Me.ColName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColDensity = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DgvMaterials, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BsMaterials, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpcLayout, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SpcLayout.Panel1.SuspendLayout()
        Me.SpcLayout.Panel2.SuspendLayout()
        Me.SpcLayout.SuspendLayout()
        Me.SuspendLayout()
        '
        'DgvMaterials
        '
        Me.DgvMaterials.AllowUserToAddRows = False
        Me.DgvMaterials.AllowUserToDeleteRows = False
        Me.DgvMaterials.AllowUserToResizeColumns = False
        Me.DgvMaterials.AllowUserToResizeRows = False
        Me.DgvMaterials.AutoGenerateColumns = False
        Me.DgvMaterials.BackgroundColor = System.Drawing.Color.White
        Me.DgvMaterials.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvMaterials.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColName, Me.ColDensity})
        Me.DgvMaterials.DataSource = Me.BsMaterials
        Me.DgvMaterials.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DgvMaterials.Location = New System.Drawing.Point(0, 0)
        Me.DgvMaterials.Name = "DgvMaterials"
        Me.DgvMaterials.ReadOnly = True
        Me.DgvMaterials.RowHeadersVisible = False
        Me.DgvMaterials.Size = New System.Drawing.Size(240, 263)
        Me.DgvMaterials.TabIndex = 1
        '
        'BsMaterials
        '
        Me.BsMaterials.AllowNew = False
        Me.BsMaterials.DataSource = GetType(CalculationLibrary.Material)
        '
        'SpcLayout
        '
        Me.SpcLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SpcLayout.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SpcLayout.IsSplitterFixed = True
        Me.SpcLayout.Location = New System.Drawing.Point(0, 0)
        Me.SpcLayout.Name = "SpcLayout"
        '
        'SpcLayout.Panel1
        '
        Me.SpcLayout.Panel1.Controls.Add(Me.DgvMaterials)
        '
        'SpcLayout.Panel2
        '
        Me.SpcLayout.Panel2.Controls.Add(Me.BtnDeleteMaterial)
        Me.SpcLayout.Panel2.Controls.Add(Me.BtnAddMaterial)
        Me.SpcLayout.Size = New System.Drawing.Size(294, 263)
        Me.SpcLayout.SplitterDistance = 240
        Me.SpcLayout.TabIndex = 2
        '
        'BtnDeleteMaterial
        '
        Me.BtnDeleteMaterial.Dock = System.Windows.Forms.DockStyle.Top
        Me.BtnDeleteMaterial.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDeleteMaterial.ForeColor = System.Drawing.Color.Red
        Me.BtnDeleteMaterial.Location = New System.Drawing.Point(0, 50)
        Me.BtnDeleteMaterial.Name = "BtnDeleteMaterial"
        Me.BtnDeleteMaterial.Size = New System.Drawing.Size(50, 50)
        Me.BtnDeleteMaterial.TabIndex = 2
        Me.BtnDeleteMaterial.Text = "X"
        Me.BtnDeleteMaterial.UseVisualStyleBackColor = True
        '
        'BtnAddMaterial
        '
        Me.BtnAddMaterial.Dock = System.Windows.Forms.DockStyle.Top
        Me.BtnAddMaterial.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAddMaterial.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnAddMaterial.Location = New System.Drawing.Point(0, 0)
        Me.BtnAddMaterial.Name = "BtnAddMaterial"
        Me.BtnAddMaterial.Size = New System.Drawing.Size(50, 50)
        Me.BtnAddMaterial.TabIndex = 0
        Me.BtnAddMaterial.Text = "+"
        Me.BtnAddMaterial.UseVisualStyleBackColor = True
        '
        'ColName
        '
        Me.ColName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ColName.DataPropertyName = "Name"
        Me.ColName.HeaderText = "Name"
        Me.ColName.Name = "ColName"
        Me.ColName.ReadOnly = True
        '
        'ColDensity
        '
        Me.ColDensity.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ColDensity.DataPropertyName = "Density"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ColDensity.DefaultCellStyle = DataGridViewCellStyle1
        Me.ColDensity.HeaderText = "Dichte [g/cm³]"
        Me.ColDensity.Name = "ColDensity"
        Me.ColDensity.ReadOnly = True
        '
        'FrmMaterialList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(294, 263)
        Me.Controls.Add(Me.SpcLayout)
        Me.Name = "FrmMaterialList"
        Me.Text = "Materialien"
        CType(Me.DgvMaterials, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BsMaterials, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SpcLayout.Panel1.ResumeLayout(False)
        Me.SpcLayout.Panel2.ResumeLayout(False)
        CType(Me.SpcLayout, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SpcLayout.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BsMaterials As BindingSource
    Friend WithEvents DgvMaterials As DataGridView
    Friend WithEvents SpcLayout As SplitContainer
    Friend WithEvents BtnDeleteMaterial As Button
    Friend WithEvents BtnAddMaterial As Button
    Friend WithEvents ColName As DataGridViewTextBoxColumn
    Friend WithEvents ColDensity As DataGridViewTextBoxColumn
End Class
