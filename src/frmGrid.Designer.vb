<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGrid
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGrid))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tsbSave = New System.Windows.Forms.ToolStripButton
        Me.tsbAdd = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbCal = New System.Windows.Forms.ToolStripButton
        Me.tsbList = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbOption = New System.Windows.Forms.ToolStripButton
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.DateTime1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DateTime2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DateTime3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Title1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Title2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Title3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Title4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Title5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Title6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Title7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Title8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Note1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TblPNDBBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MyPNDBDataSet = New myPNDBpc.myPNDBDataSet
        Me.TblPNDBTableAdapter = New myPNDBpc.myPNDBDataSetTableAdapters.tblPNDBTableAdapter
        Me.TblOptionTableAdapter = New myPNDBpc.myPNDBDataSetTableAdapters.tblOptionTableAdapter
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.ToolStrip1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblPNDBBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyPNDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbSave, Me.tsbAdd, Me.ToolStripSeparator1, Me.tsbCal, Me.tsbList, Me.ToolStripSeparator2, Me.tsbOption})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(784, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsbSave
        '
        Me.tsbSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbSave.Image = CType(resources.GetObject("tsbSave.Image"), System.Drawing.Image)
        Me.tsbSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSave.Name = "tsbSave"
        Me.tsbSave.Size = New System.Drawing.Size(41, 22)
        Me.tsbSave.Text = "保存"
        '
        'tsbAdd
        '
        Me.tsbAdd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbAdd.Image = CType(resources.GetObject("tsbAdd.Image"), System.Drawing.Image)
        Me.tsbAdd.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAdd.Name = "tsbAdd"
        Me.tsbAdd.Size = New System.Drawing.Size(41, 22)
        Me.tsbAdd.Text = "追加"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'tsbCal
        '
        Me.tsbCal.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbCal.Image = CType(resources.GetObject("tsbCal.Image"), System.Drawing.Image)
        Me.tsbCal.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCal.Name = "tsbCal"
        Me.tsbCal.Size = New System.Drawing.Size(77, 22)
        Me.tsbCal.Text = "カレンダー"
        '
        'tsbList
        '
        Me.tsbList.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbList.Image = CType(resources.GetObject("tsbList.Image"), System.Drawing.Image)
        Me.tsbList.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbList.Name = "tsbList"
        Me.tsbList.Size = New System.Drawing.Size(45, 22)
        Me.tsbList.Text = "リスト"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'tsbOption
        '
        Me.tsbOption.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbOption.Image = CType(resources.GetObject("tsbOption.Image"), System.Drawing.Image)
        Me.tsbOption.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbOption.Name = "tsbOption"
        Me.tsbOption.Size = New System.Drawing.Size(41, 22)
        Me.tsbOption.Text = "設定"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DateTime1, Me.DateTime2, Me.DateTime3, Me.Title1, Me.Title2, Me.Title3, Me.Title4, Me.Title5, Me.Title6, Me.Title7, Me.Title8, Me.Note1})
        Me.DataGridView1.DataSource = Me.TblPNDBBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 25)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(784, 436)
        Me.DataGridView1.TabIndex = 1
        '
        'DateTime1
        '
        Me.DateTime1.DataPropertyName = "DateTime1"
        Me.DateTime1.DefaultCellStyle = DataGridViewCellStyle1
        Me.DateTime1.HeaderText = "DateTime1"
        Me.DateTime1.Name = "DateTime1"
        '
        'DateTime2
        '
        Me.DateTime2.DataPropertyName = "DateTime2"
        Me.DateTime2.DefaultCellStyle = DataGridViewCellStyle1
        Me.DateTime2.HeaderText = "DateTime2"
        Me.DateTime2.Name = "DateTime2"
        '
        'DateTime3
        '
        Me.DateTime3.DataPropertyName = "DateTime3"
        Me.DateTime3.DefaultCellStyle = DataGridViewCellStyle1
        Me.DateTime3.HeaderText = "DateTime3"
        Me.DateTime3.Name = "DateTime3"
        '
        'Title1
        '
        Me.Title1.DataPropertyName = "Title1"
        Me.Title1.HeaderText = "Title1"
        Me.Title1.Name = "Title1"
        '
        'Title2
        '
        Me.Title2.DataPropertyName = "Title2"
        Me.Title2.HeaderText = "Title2"
        Me.Title2.Name = "Title2"
        '
        'Title3
        '
        Me.Title3.DataPropertyName = "Title3"
        Me.Title3.HeaderText = "Title3"
        Me.Title3.Name = "Title3"
        '
        'Title4
        '
        Me.Title4.DataPropertyName = "Title4"
        Me.Title4.HeaderText = "Title4"
        Me.Title4.Name = "Title4"
        '
        'Title5
        '
        Me.Title5.DataPropertyName = "Title5"
        Me.Title5.HeaderText = "Title5"
        Me.Title5.Name = "Title5"
        '
        'Title6
        '
        Me.Title6.DataPropertyName = "Title6"
        Me.Title6.HeaderText = "Title6"
        Me.Title6.Name = "Title6"
        '
        'Title7
        '
        Me.Title7.DataPropertyName = "Title7"
        Me.Title7.HeaderText = "Title7"
        Me.Title7.Name = "Title7"
        '
        'Title8
        '
        Me.Title8.DataPropertyName = "Title8"
        Me.Title8.HeaderText = "Title8"
        Me.Title8.Name = "Title8"
        '
        'Note1
        '
        Me.Note1.DataPropertyName = "Note1"
        Me.Note1.HeaderText = "Note1"
        Me.Note1.Name = "Note1"
        Me.Note1.Width = 200
        '
        'DataGridViewCellStyle1
        '
        DataGridViewCellStyle1.Format = "yyyy/MM/dd HH:mm"
        '
        'TblPNDBBindingSource
        '
        Me.TblPNDBBindingSource.DataMember = "tblPNDB"
        Me.TblPNDBBindingSource.DataSource = Me.MyPNDBDataSet
        '
        'MyPNDBDataSet
        '
        Me.MyPNDBDataSet.DataSetName = "myPNDBDataSet"
        Me.MyPNDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblPNDBTableAdapter
        '
        Me.TblPNDBTableAdapter.ClearBeforeFill = True
        '
        'TblOptionTableAdapter
        '
        Me.TblOptionTableAdapter.ClearBeforeFill = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Title = "データファイルを開く"
        '
        'frmGrid
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 461)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmGrid"
        Me.Text = "myPNDB"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblPNDBBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyPNDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbCal As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbList As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbOption As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DateTime1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateTime2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateTime3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Title1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Title2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Title3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Title4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Title5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Title6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Title7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Title8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Note1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TblPNDBBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MyPNDBDataSet As myPNDBpc.myPNDBDataSet
    Friend WithEvents TblPNDBTableAdapter As myPNDBpc.myPNDBDataSetTableAdapters.tblPNDBTableAdapter
    Friend WithEvents TblOptionTableAdapter As myPNDBpc.myPNDBDataSetTableAdapters.tblOptionTableAdapter
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
