<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.DbDataSet = New WindowsApplication19.dbDataSet
        Me.WorkersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WorkersTableAdapter = New WindowsApplication19.dbDataSetTableAdapters.workersTableAdapter
        Me.TableAdapterManager = New WindowsApplication19.dbDataSetTableAdapters.TableAdapterManager
        Me.TimeTA = New WindowsApplication19.dbDataSetTableAdapters.TimeTableAdapter
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.DayTA = New WindowsApplication19.dbDataSetTableAdapters.MinutesPerDayTableAdapter
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.TheDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MinutesPerDayDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.DbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WorkersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DbDataSet
        '
        Me.DbDataSet.DataSetName = "dbDataSet"
        Me.DbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'WorkersBindingSource
        '
        Me.WorkersBindingSource.DataMember = "workers"
        Me.WorkersBindingSource.DataSource = Me.DbDataSet
        '
        'WorkersTableAdapter
        '
        Me.WorkersTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.TimeTableAdapter = Me.TimeTA
        Me.TableAdapterManager.UpdateOrder = WindowsApplication19.dbDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.workersTableAdapter = Me.WorkersTableAdapter
        '
        'TimeTA
        '
        Me.TimeTA.ClearBeforeFill = True
        '
        'ListBox1
        '
        Me.ListBox1.DataSource = Me.WorkersBindingSource
        Me.ListBox1.DisplayMember = "WorkerName"
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(20, 11)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(167, 212)
        Me.ListBox1.TabIndex = 0
        Me.ListBox1.ValueMember = "WorkerID"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(196, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(118, 43)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Enter"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(196, 61)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(118, 43)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Exit"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'DayTA
        '
        Me.DayTA.ClearBeforeFill = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TheDateDataGridViewTextBoxColumn, Me.MinutesPerDayDataGridViewTextBoxColumn})
        Me.DataGridView1.DataMember = "MinutesPerDay"
        Me.DataGridView1.DataSource = Me.DbDataSet
        Me.DataGridView1.Location = New System.Drawing.Point(319, 15)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(362, 320)
        Me.DataGridView1.TabIndex = 3
        '
        'TheDateDataGridViewTextBoxColumn
        '
        Me.TheDateDataGridViewTextBoxColumn.DataPropertyName = "TheDate"
        Me.TheDateDataGridViewTextBoxColumn.HeaderText = "TheDate"
        Me.TheDateDataGridViewTextBoxColumn.Name = "TheDateDataGridViewTextBoxColumn"
        Me.TheDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MinutesPerDayDataGridViewTextBoxColumn
        '
        Me.MinutesPerDayDataGridViewTextBoxColumn.DataPropertyName = "MinutesPerDay"
        Me.MinutesPerDayDataGridViewTextBoxColumn.HeaderText = "MinutesPerDay"
        Me.MinutesPerDayDataGridViewTextBoxColumn.Name = "MinutesPerDayDataGridViewTextBoxColumn"
        Me.MinutesPerDayDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(692, 347)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ListBox1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.DbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WorkersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DbDataSet As WindowsApplication19.dbDataSet
    Friend WithEvents WorkersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WorkersTableAdapter As WindowsApplication19.dbDataSetTableAdapters.workersTableAdapter
    Friend WithEvents TableAdapterManager As WindowsApplication19.dbDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TimeTA As WindowsApplication19.dbDataSetTableAdapters.TimeTableAdapter
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents DayTA As WindowsApplication19.dbDataSetTableAdapters.MinutesPerDayTableAdapter
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TheDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MinutesPerDayDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
