<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.DBPresentationDataSet = New DBforPre3Updating.DBPresentationDataSet()
        Me.StuBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StuTableAdapter = New DBforPre3Updating.DBPresentationDataSetTableAdapters.stuTableAdapter()
        Me.TableAdapterManager = New DBforPre3Updating.DBPresentationDataSetTableAdapters.TableAdapterManager()
        Me.StuBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.StuBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.IdTextBox = New System.Windows.Forms.TextBox()
        Me.StunameTextBox = New System.Windows.Forms.TextBox()
        Me.MajorTextBox = New System.Windows.Forms.TextBox()
        Me.GpaTextBox = New System.Windows.Forms.TextBox()
        Dim IdLabel As System.Windows.Forms.Label
        Dim stunameLabel As System.Windows.Forms.Label
        Dim majorLabel As System.Windows.Forms.Label
        Dim gpaLabel As System.Windows.Forms.Label
        IdLabel = New System.Windows.Forms.Label()
        stunameLabel = New System.Windows.Forms.Label()
        majorLabel = New System.Windows.Forms.Label()
        gpaLabel = New System.Windows.Forms.Label()
        CType(Me.DBPresentationDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StuBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StuBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StuBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'DBPresentationDataSet
        '
        Me.DBPresentationDataSet.DataSetName = "DBPresentationDataSet"
        Me.DBPresentationDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'StuBindingSource
        '
        Me.StuBindingSource.DataMember = "stu"
        Me.StuBindingSource.DataSource = Me.DBPresentationDataSet
        '
        'StuTableAdapter
        '
        Me.StuTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.stuTableAdapter = Me.StuTableAdapter
        Me.TableAdapterManager.UpdateOrder = DBforPre3Updating.DBPresentationDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'StuBindingNavigator
        '
        Me.StuBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.StuBindingNavigator.BindingSource = Me.StuBindingSource
        Me.StuBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.StuBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.StuBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.StuBindingNavigatorSaveItem})
        Me.StuBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.StuBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.StuBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.StuBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.StuBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.StuBindingNavigator.Name = "StuBindingNavigator"
        Me.StuBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.StuBindingNavigator.Size = New System.Drawing.Size(284, 25)
        Me.StuBindingNavigator.TabIndex = 0
        Me.StuBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 15)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 6)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 6)
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'StuBindingNavigatorSaveItem
        '
        Me.StuBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.StuBindingNavigatorSaveItem.Image = CType(resources.GetObject("StuBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.StuBindingNavigatorSaveItem.Name = "StuBindingNavigatorSaveItem"
        Me.StuBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 23)
        Me.StuBindingNavigatorSaveItem.Text = "Save Data"
        '
        'IdLabel
        '
        IdLabel.AutoSize = True
        IdLabel.Location = New System.Drawing.Point(65, 79)
        IdLabel.Name = "IdLabel"
        IdLabel.Size = New System.Drawing.Size(19, 13)
        IdLabel.TabIndex = 1
        IdLabel.Text = "Id:"
        '
        'IdTextBox
        '
        Me.IdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StuBindingSource, "Id", True))
        Me.IdTextBox.Location = New System.Drawing.Point(121, 76)
        Me.IdTextBox.Name = "IdTextBox"
        Me.IdTextBox.Size = New System.Drawing.Size(100, 20)
        Me.IdTextBox.TabIndex = 2
        '
        'stunameLabel
        '
        stunameLabel.AutoSize = True
        stunameLabel.Location = New System.Drawing.Point(65, 105)
        stunameLabel.Name = "StunameLabel"
        stunameLabel.Size = New System.Drawing.Size(50, 13)
        stunameLabel.TabIndex = 3
        stunameLabel.Text = "stuname:"
        '
        'StunameTextBox
        '
        Me.StunameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StuBindingSource, "stuname", True))
        Me.StunameTextBox.Location = New System.Drawing.Point(121, 102)
        Me.StunameTextBox.Name = "StunameTextBox"
        Me.StunameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.StunameTextBox.TabIndex = 4
        '
        'majorLabel
        '
        majorLabel.AutoSize = True
        majorLabel.Location = New System.Drawing.Point(65, 131)
        majorLabel.Name = "MajorLabel"
        majorLabel.Size = New System.Drawing.Size(35, 13)
        majorLabel.TabIndex = 5
        majorLabel.Text = "major:"
        '
        'MajorTextBox
        '
        Me.MajorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StuBindingSource, "major", True))
        Me.MajorTextBox.Location = New System.Drawing.Point(121, 128)
        Me.MajorTextBox.Name = "MajorTextBox"
        Me.MajorTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MajorTextBox.TabIndex = 6
        '
        'gpaLabel
        '
        gpaLabel.AutoSize = True
        gpaLabel.Location = New System.Drawing.Point(65, 157)
        gpaLabel.Name = "GpaLabel"
        gpaLabel.Size = New System.Drawing.Size(28, 13)
        gpaLabel.TabIndex = 7
        gpaLabel.Text = "gpa:"
        '
        'GpaTextBox
        '
        Me.GpaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StuBindingSource, "gpa", True))
        Me.GpaTextBox.Location = New System.Drawing.Point(121, 154)
        Me.GpaTextBox.Name = "GpaTextBox"
        Me.GpaTextBox.Size = New System.Drawing.Size(100, 20)
        Me.GpaTextBox.TabIndex = 8
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 261)
        Me.Controls.Add(IdLabel)
        Me.Controls.Add(Me.IdTextBox)
        Me.Controls.Add(stunameLabel)
        Me.Controls.Add(Me.StunameTextBox)
        Me.Controls.Add(majorLabel)
        Me.Controls.Add(Me.MajorTextBox)
        Me.Controls.Add(gpaLabel)
        Me.Controls.Add(Me.GpaTextBox)
        Me.Controls.Add(Me.StuBindingNavigator)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.DBPresentationDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StuBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StuBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StuBindingNavigator.ResumeLayout(False)
        Me.StuBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DBPresentationDataSet As DBforPre3Updating.DBPresentationDataSet
    Friend WithEvents StuBindingSource As Windows.Forms.BindingSource
    Friend WithEvents StuTableAdapter As DBforPre3Updating.DBPresentationDataSetTableAdapters.stuTableAdapter
    Friend WithEvents TableAdapterManager As DBforPre3Updating.DBPresentationDataSetTableAdapters.TableAdapterManager
    Friend WithEvents StuBindingNavigator As Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As Windows.Forms.ToolStripSeparator
    Friend WithEvents StuBindingNavigatorSaveItem As Windows.Forms.ToolStripButton
    Friend WithEvents IdTextBox As Windows.Forms.TextBox
    Friend WithEvents StunameTextBox As Windows.Forms.TextBox
    Friend WithEvents MajorTextBox As Windows.Forms.TextBox
    Friend WithEvents GpaTextBox As Windows.Forms.TextBox
End Class
