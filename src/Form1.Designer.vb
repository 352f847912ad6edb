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
        Me.components = New System.ComponentModel.Container()
        Dim IdLabel As System.Windows.Forms.Label
        Dim ImieLabel As System.Windows.Forms.Label
        Dim NazwiskoLabel As System.Windows.Forms.Label
        Dim WiekLabel As System.Windows.Forms.Label
        Dim Data_urodzeniaLabel As System.Windows.Forms.Label
        Dim Data_przyjęciaLabel As System.Windows.Forms.Label
        Dim StanowiskoLabel As System.Windows.Forms.Label
        Dim OpisLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Database1DataSet1 = New zdjeciawbaziedanych.Database1DataSet1()
        Me.PracownicyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PracownicyTableAdapter = New zdjeciawbaziedanych.Database1DataSet1TableAdapters.PracownicyTableAdapter()
        Me.TableAdapterManager = New zdjeciawbaziedanych.Database1DataSet1TableAdapters.TableAdapterManager()
        Me.PracownicyBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.PracownicyBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.IdTextBox = New System.Windows.Forms.TextBox()
        Me.ImieTextBox = New System.Windows.Forms.TextBox()
        Me.NazwiskoTextBox = New System.Windows.Forms.TextBox()
        Me.WiekTextBox = New System.Windows.Forms.TextBox()
        Me.Data_urodzeniaDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Data_przyjęciaDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.StanowiskoTextBox = New System.Windows.Forms.TextBox()
        Me.OpisTextBox = New System.Windows.Forms.TextBox()
        Me.ZdjeciePictureBox = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        IdLabel = New System.Windows.Forms.Label()
        ImieLabel = New System.Windows.Forms.Label()
        NazwiskoLabel = New System.Windows.Forms.Label()
        WiekLabel = New System.Windows.Forms.Label()
        Data_urodzeniaLabel = New System.Windows.Forms.Label()
        Data_przyjęciaLabel = New System.Windows.Forms.Label()
        StanowiskoLabel = New System.Windows.Forms.Label()
        OpisLabel = New System.Windows.Forms.Label()
        CType(Me.Database1DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PracownicyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PracownicyBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PracownicyBindingNavigator.SuspendLayout()
        CType(Me.ZdjeciePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Database1DataSet1
        '
        Me.Database1DataSet1.DataSetName = "Database1DataSet1"
        Me.Database1DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PracownicyBindingSource
        '
        Me.PracownicyBindingSource.DataMember = "Pracownicy"
        Me.PracownicyBindingSource.DataSource = Me.Database1DataSet1
        '
        'PracownicyTableAdapter
        '
        Me.PracownicyTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.PracownicyTableAdapter = Me.PracownicyTableAdapter
        Me.TableAdapterManager.UpdateOrder = zdjeciawbaziedanych.Database1DataSet1TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'PracownicyBindingNavigator
        '
        Me.PracownicyBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.PracownicyBindingNavigator.BindingSource = Me.PracownicyBindingSource
        Me.PracownicyBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.PracownicyBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.PracownicyBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.PracownicyBindingNavigatorSaveItem})
        Me.PracownicyBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.PracownicyBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.PracownicyBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.PracownicyBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.PracownicyBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.PracownicyBindingNavigator.Name = "PracownicyBindingNavigator"
        Me.PracownicyBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.PracownicyBindingNavigator.Size = New System.Drawing.Size(435, 25)
        Me.PracownicyBindingNavigator.TabIndex = 0
        Me.PracownicyBindingNavigator.Text = "BindingNavigator1"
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
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator"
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
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator"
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
        'PracownicyBindingNavigatorSaveItem
        '
        Me.PracownicyBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PracownicyBindingNavigatorSaveItem.Image = CType(resources.GetObject("PracownicyBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.PracownicyBindingNavigatorSaveItem.Name = "PracownicyBindingNavigatorSaveItem"
        Me.PracownicyBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 23)
        Me.PracownicyBindingNavigatorSaveItem.Text = "Save Data"
        '
        'IdLabel
        '
        IdLabel.AutoSize = True
        IdLabel.Location = New System.Drawing.Point(18, 42)
        IdLabel.Name = "IdLabel"
        IdLabel.Size = New System.Drawing.Size(19, 13)
        IdLabel.TabIndex = 1
        IdLabel.Text = "Id:"
        '
        'IdTextBox
        '
        Me.IdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PracownicyBindingSource, "Id", True))
        Me.IdTextBox.Location = New System.Drawing.Point(58, 39)
        Me.IdTextBox.Name = "IdTextBox"
        Me.IdTextBox.Size = New System.Drawing.Size(126, 20)
        Me.IdTextBox.TabIndex = 2
        '
        'ImieLabel
        '
        ImieLabel.AutoSize = True
        ImieLabel.Location = New System.Drawing.Point(257, 72)
        ImieLabel.Name = "ImieLabel"
        ImieLabel.Size = New System.Drawing.Size(29, 13)
        ImieLabel.TabIndex = 3
        ImieLabel.Text = "Imie:"
        '
        'ImieTextBox
        '
        Me.ImieTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PracownicyBindingSource, "Imie", True))
        Me.ImieTextBox.Location = New System.Drawing.Point(297, 65)
        Me.ImieTextBox.Name = "ImieTextBox"
        Me.ImieTextBox.Size = New System.Drawing.Size(126, 20)
        Me.ImieTextBox.TabIndex = 4
        '
        'NazwiskoLabel
        '
        NazwiskoLabel.AutoSize = True
        NazwiskoLabel.Location = New System.Drawing.Point(234, 99)
        NazwiskoLabel.Name = "NazwiskoLabel"
        NazwiskoLabel.Size = New System.Drawing.Size(56, 13)
        NazwiskoLabel.TabIndex = 5
        NazwiskoLabel.Text = "Nazwisko:"
        '
        'NazwiskoTextBox
        '
        Me.NazwiskoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PracownicyBindingSource, "Nazwisko", True))
        Me.NazwiskoTextBox.Location = New System.Drawing.Point(297, 96)
        Me.NazwiskoTextBox.Name = "NazwiskoTextBox"
        Me.NazwiskoTextBox.Size = New System.Drawing.Size(126, 20)
        Me.NazwiskoTextBox.TabIndex = 6
        '
        'WiekLabel
        '
        WiekLabel.AutoSize = True
        WiekLabel.Location = New System.Drawing.Point(251, 162)
        WiekLabel.Name = "WiekLabel"
        WiekLabel.Size = New System.Drawing.Size(35, 13)
        WiekLabel.TabIndex = 7
        WiekLabel.Text = "Wiek:"
        '
        'WiekTextBox
        '
        Me.WiekTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PracownicyBindingSource, "Wiek", True))
        Me.WiekTextBox.Location = New System.Drawing.Point(297, 155)
        Me.WiekTextBox.Name = "WiekTextBox"
        Me.WiekTextBox.Size = New System.Drawing.Size(63, 20)
        Me.WiekTextBox.TabIndex = 8
        '
        'Data_urodzeniaLabel
        '
        Data_urodzeniaLabel.AutoSize = True
        Data_urodzeniaLabel.Location = New System.Drawing.Point(9, 230)
        Data_urodzeniaLabel.Name = "Data_urodzeniaLabel"
        Data_urodzeniaLabel.Size = New System.Drawing.Size(82, 13)
        Data_urodzeniaLabel.TabIndex = 9
        Data_urodzeniaLabel.Text = "Data urodzenia:"
        '
        'Data_urodzeniaDateTimePicker
        '
        Me.Data_urodzeniaDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PracownicyBindingSource, "Data_urodzenia", True))
        Me.Data_urodzeniaDateTimePicker.Location = New System.Drawing.Point(106, 224)
        Me.Data_urodzeniaDateTimePicker.Name = "Data_urodzeniaDateTimePicker"
        Me.Data_urodzeniaDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.Data_urodzeniaDateTimePicker.TabIndex = 10
        '
        'Data_przyjęciaLabel
        '
        Data_przyjęciaLabel.AutoSize = True
        Data_przyjęciaLabel.Location = New System.Drawing.Point(9, 264)
        Data_przyjęciaLabel.Name = "Data_przyjęciaLabel"
        Data_przyjęciaLabel.Size = New System.Drawing.Size(77, 13)
        Data_przyjęciaLabel.TabIndex = 11
        Data_przyjęciaLabel.Text = "Data przyjęcia:"
        '
        'Data_przyjęciaDateTimePicker
        '
        Me.Data_przyjęciaDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PracownicyBindingSource, "Data_przyjęcia", True))
        Me.Data_przyjęciaDateTimePicker.Location = New System.Drawing.Point(106, 264)
        Me.Data_przyjęciaDateTimePicker.Name = "Data_przyjęciaDateTimePicker"
        Me.Data_przyjęciaDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.Data_przyjęciaDateTimePicker.TabIndex = 12
        '
        'StanowiskoLabel
        '
        StanowiskoLabel.AutoSize = True
        StanowiskoLabel.Location = New System.Drawing.Point(225, 193)
        StanowiskoLabel.Name = "StanowiskoLabel"
        StanowiskoLabel.Size = New System.Drawing.Size(65, 13)
        StanowiskoLabel.TabIndex = 13
        StanowiskoLabel.Text = "Stanowisko:"
        '
        'StanowiskoTextBox
        '
        Me.StanowiskoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PracownicyBindingSource, "Stanowisko", True))
        Me.StanowiskoTextBox.Location = New System.Drawing.Point(297, 186)
        Me.StanowiskoTextBox.Name = "StanowiskoTextBox"
        Me.StanowiskoTextBox.Size = New System.Drawing.Size(124, 20)
        Me.StanowiskoTextBox.TabIndex = 14
        '
        'OpisLabel
        '
        OpisLabel.AutoSize = True
        OpisLabel.Location = New System.Drawing.Point(12, 314)
        OpisLabel.Name = "OpisLabel"
        OpisLabel.Size = New System.Drawing.Size(31, 13)
        OpisLabel.TabIndex = 15
        OpisLabel.Text = "Opis:"
        '
        'OpisTextBox
        '
        Me.OpisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PracownicyBindingSource, "Opis", True))
        Me.OpisTextBox.Location = New System.Drawing.Point(12, 330)
        Me.OpisTextBox.Multiline = True
        Me.OpisTextBox.Name = "OpisTextBox"
        Me.OpisTextBox.Size = New System.Drawing.Size(411, 64)
        Me.OpisTextBox.TabIndex = 16
        '
        'ZdjeciePictureBox
        '
        Me.ZdjeciePictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.PracownicyBindingSource, "zdjecie", True))
        Me.ZdjeciePictureBox.Location = New System.Drawing.Point(12, 65)
        Me.ZdjeciePictureBox.Name = "ZdjeciePictureBox"
        Me.ZdjeciePictureBox.Size = New System.Drawing.Size(200, 141)
        Me.ZdjeciePictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ZdjeciePictureBox.TabIndex = 18
        Me.ZdjeciePictureBox.TabStop = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(332, 224)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 64)
        Me.Button1.TabIndex = 19
        Me.Button1.Text = "Dodaj" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "zdjęcie"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(435, 406)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(IdLabel)
        Me.Controls.Add(Me.IdTextBox)
        Me.Controls.Add(ImieLabel)
        Me.Controls.Add(Me.ImieTextBox)
        Me.Controls.Add(NazwiskoLabel)
        Me.Controls.Add(Me.NazwiskoTextBox)
        Me.Controls.Add(WiekLabel)
        Me.Controls.Add(Me.WiekTextBox)
        Me.Controls.Add(Data_urodzeniaLabel)
        Me.Controls.Add(Me.Data_urodzeniaDateTimePicker)
        Me.Controls.Add(Data_przyjęciaLabel)
        Me.Controls.Add(Me.Data_przyjęciaDateTimePicker)
        Me.Controls.Add(StanowiskoLabel)
        Me.Controls.Add(Me.StanowiskoTextBox)
        Me.Controls.Add(OpisLabel)
        Me.Controls.Add(Me.OpisTextBox)
        Me.Controls.Add(Me.ZdjeciePictureBox)
        Me.Controls.Add(Me.PracownicyBindingNavigator)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.Database1DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PracownicyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PracownicyBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PracownicyBindingNavigator.ResumeLayout(False)
        Me.PracownicyBindingNavigator.PerformLayout()
        CType(Me.ZdjeciePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Database1DataSet1 As zdjeciawbaziedanych.Database1DataSet1
    Friend WithEvents PracownicyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PracownicyTableAdapter As zdjeciawbaziedanych.Database1DataSet1TableAdapters.PracownicyTableAdapter
    Friend WithEvents TableAdapterManager As zdjeciawbaziedanych.Database1DataSet1TableAdapters.TableAdapterManager
    Friend WithEvents PracownicyBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PracownicyBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents IdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ImieTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NazwiskoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WiekTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Data_urodzeniaDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Data_przyjęciaDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents StanowiskoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OpisTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZdjeciePictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog

End Class
