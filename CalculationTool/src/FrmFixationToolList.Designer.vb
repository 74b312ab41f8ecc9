<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmFixationToolList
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DgvFixationTools = New System.Windows.Forms.DataGridView()
        Me.BsFixationTools = New System.Windows.Forms.BindingSource(Me.components)
        Me.SpcLayout = New System.Windows.Forms.SplitContainer()
        Me.BtnDeleteFixationTool = New System.Windows.Forms.Button()
        Me.BtnAddFixationTool = New System.Windows.Forms.Button()
        Me.ColName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColBasicSettingsTimeInMinutesPerTool = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColFixationTimeInMinutesPerTool = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DgvFixationTools, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BsFixationTools, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpcLayout, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SpcLayout.Panel1.SuspendLayout()
        Me.SpcLayout.Panel2.SuspendLayout()
        Me.SpcLayout.SuspendLayout()
        Me.SuspendLayout()
        '
        'DgvFixationTools
        '
        Me.DgvFixationTools.AllowUserToAddRows = False
        Me.DgvFixationTools.AllowUserToDeleteRows = False
        Me.DgvFixationTools.AllowUserToResizeColumns = False
        Me.DgvFixationTools.AllowUserToResizeRows = False
        Me.DgvFixationTools.AutoGenerateColumns = False
        Me.DgvFixationTools.BackgroundColor = System.Drawing.Color.White
        Me.DgvFixationTools.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvFixationTools.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColName, Me.ColBasicSettingsTimeInMinutesPerTool, Me.ColFixationTimeInMinutesPerTool})
        Me.DgvFixationTools.DataSource = Me.BsFixationTools
        Me.DgvFixationTools.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DgvFixationTools.Location = New System.Drawing.Point(0, 0)
        Me.DgvFixationTools.Name = "DgvFixationTools"
        Me.DgvFixationTools.RowHeadersVisible = False
        Me.DgvFixationTools.Size = New System.Drawing.Size(387, 263)
        Me.DgvFixationTools.TabIndex = 1
        '
        'BsFixationTools
        '
        Me.BsFixationTools.DataSource = GetType(CalculationLibrary.IFixationTool)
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
        Me.SpcLayout.Panel1.Controls.Add(Me.DgvFixationTools)
        '
        'SpcLayout.Panel2
        '
        Me.SpcLayout.Panel2.Controls.Add(Me.BtnDeleteFixationTool)
        Me.SpcLayout.Panel2.Controls.Add(Me.BtnAddFixationTool)
        Me.SpcLayout.Size = New System.Drawing.Size(441, 263)
        Me.SpcLayout.SplitterDistance = 387
        Me.SpcLayout.TabIndex = 2
        '
        'BtnDeleteFixationTool
        '
        Me.BtnDeleteFixationTool.Dock = System.Windows.Forms.DockStyle.Top
        Me.BtnDeleteFixationTool.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDeleteFixationTool.ForeColor = System.Drawing.Color.Red
        Me.BtnDeleteFixationTool.Location = New System.Drawing.Point(0, 50)
        Me.BtnDeleteFixationTool.Name = "BtnDeleteFixationTool"
        Me.BtnDeleteFixationTool.Size = New System.Drawing.Size(50, 50)
        Me.BtnDeleteFixationTool.TabIndex = 2
        Me.BtnDeleteFixationTool.Text = "X"
        Me.BtnDeleteFixationTool.UseVisualStyleBackColor = True
        '
        'BtnAddFixationTool
        '
        Me.BtnAddFixationTool.Dock = System.Windows.Forms.DockStyle.Top
        Me.BtnAddFixationTool.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAddFixationTool.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnAddFixationTool.Location = New System.Drawing.Point(0, 0)
        Me.BtnAddFixationTool.Name = "BtnAddFixationTool"
        Me.BtnAddFixationTool.Size = New System.Drawing.Size(50, 50)
        Me.BtnAddFixationTool.TabIndex = 0
        Me.BtnAddFixationTool.Text = "+"
        Me.BtnAddFixationTool.UseVisualStyleBackColor = True
        '
        'ColName
        '
        Me.ColName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ColName.DataPropertyName = "Name"
        Me.ColName.HeaderText = "Name"
        Me.ColName.Name = "ColName"
        Me.ColName.ReadOnly = True
        '
        'ColBasicSettingsTimeInMinutesPerTool
        '
        Me.ColBasicSettingsTimeInMinutesPerTool.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ColBasicSettingsTimeInMinutesPerTool.DataPropertyName = "BasicSettingsTimeInMinutesPerTool"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ColBasicSettingsTimeInMinutesPerTool.DefaultCellStyle = DataGridViewCellStyle1
        Me.ColBasicSettingsTimeInMinutesPerTool.HeaderText = "Grundrüstdauer [min]"
        Me.ColBasicSettingsTimeInMinutesPerTool.Name = "ColBasicSettingsTimeInMinutesPerTool"
        Me.ColBasicSettingsTimeInMinutesPerTool.Width = 119
        '
        'ColFixationTimeInMinutesPerTool
        '
        Me.ColFixationTimeInMinutesPerTool.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ColFixationTimeInMinutesPerTool.DataPropertyName = "FixationTimeInMinutesPerTool"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ColFixationTimeInMinutesPerTool.DefaultCellStyle = DataGridViewCellStyle2
        Me.ColFixationTimeInMinutesPerTool.HeaderText = "Spanndauer pro Teil [min]"
        Me.ColFixationTimeInMinutesPerTool.Name = "ColFixationTimeInMinutesPerTool"
        Me.ColFixationTimeInMinutesPerTool.Width = 102
        '
        'FrmFixationToolList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(441, 263)
        Me.Controls.Add(Me.SpcLayout)
        Me.Name = "FrmFixationToolList"
        Me.Text = "Spannmittel"
        CType(Me.DgvFixationTools, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BsFixationTools, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SpcLayout.Panel1.ResumeLayout(False)
        Me.SpcLayout.Panel2.ResumeLayout(False)
        CType(Me.SpcLayout, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SpcLayout.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DgvFixationTools As DataGridView
    Friend WithEvents SpcLayout As SplitContainer
    Friend WithEvents BtnDeleteFixationTool As Button
    Friend WithEvents BtnAddFixationTool As Button
    Friend WithEvents BsFixationTools As BindingSource
    Friend WithEvents NameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ColName As DataGridViewTextBoxColumn
    Friend WithEvents ColBasicSettingsTimeInMinutesPerTool As DataGridViewTextBoxColumn
    Friend WithEvents ColFixationTimeInMinutesPerTool As DataGridViewTextBoxColumn
End Class
