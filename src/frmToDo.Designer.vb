<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmToDo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmToDo))
        Me.fbdSaveAs = New System.Windows.Forms.FolderBrowserDialog()
        Me.lstToDo = New System.Windows.Forms.ListBox()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.btnEdit = New System.Windows.Forms.Button()
        Me.btnRemove = New System.Windows.Forms.Button()
        Me.btnCopy = New System.Windows.Forms.Button()
        Me.btnFind = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnSaveAs = New System.Windows.Forms.Button()
        Me.btnHelp = New System.Windows.Forms.Button()
        Me.btnUp = New System.Windows.Forms.Button()
        Me.btnDown = New System.Windows.Forms.Button()
        Me.btnSection = New System.Windows.Forms.Button()
        Me.picLogo = New System.Windows.Forms.PictureBox()
        Me.lblEdit = New System.Windows.Forms.Label()
        Me.chkNewline = New System.Windows.Forms.CheckBox()
        Me.lblFind = New System.Windows.Forms.Label()
        Me.lblSection = New System.Windows.Forms.Label()
        Me.txtPrefix = New System.Windows.Forms.TextBox()
        Me.lblRemove = New System.Windows.Forms.Label()
        Me.lblUserHelpTopic = New System.Windows.Forms.Label()
        Me.chkLogoClicked = New System.Windows.Forms.CheckBox()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lstToDo
        '
        Me.lstToDo.BackColor = System.Drawing.Color.LightYellow
        Me.lstToDo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstToDo.FormattingEnabled = True
        Me.lstToDo.HorizontalScrollbar = True
        Me.lstToDo.ItemHeight = 20
        Me.lstToDo.Location = New System.Drawing.Point(12, 12)
        Me.lstToDo.Name = "lstToDo"
        Me.lstToDo.Size = New System.Drawing.Size(480, 404)
        Me.lstToDo.TabIndex = 0
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Location = New System.Drawing.Point(510, 12)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(115, 36)
        Me.btnAdd.TabIndex = 1
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnEdit
        '
        Me.btnEdit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEdit.Location = New System.Drawing.Point(510, 56)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(115, 36)
        Me.btnEdit.TabIndex = 2
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'btnRemove
        '
        Me.btnRemove.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemove.Location = New System.Drawing.Point(510, 100)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(115, 36)
        Me.btnRemove.TabIndex = 3
        Me.btnRemove.Text = "Remove"
        Me.btnRemove.UseVisualStyleBackColor = True
        '
        'btnCopy
        '
        Me.btnCopy.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCopy.Location = New System.Drawing.Point(510, 144)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(115, 36)
        Me.btnCopy.TabIndex = 4
        Me.btnCopy.Text = "Copy"
        Me.btnCopy.UseVisualStyleBackColor = True
        '
        'btnFind
        '
        Me.btnFind.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFind.Location = New System.Drawing.Point(510, 188)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(115, 36)
        Me.btnFind.TabIndex = 5
        Me.btnFind.Text = "Find"
        Me.btnFind.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Location = New System.Drawing.Point(510, 232)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(115, 36)
        Me.btnSave.TabIndex = 6
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnSaveAs
        '
        Me.btnSaveAs.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveAs.Location = New System.Drawing.Point(510, 276)
        Me.btnSaveAs.Name = "btnSaveAs"
        Me.btnSaveAs.Size = New System.Drawing.Size(115, 36)
        Me.btnSaveAs.TabIndex = 7
        Me.btnSaveAs.Text = "Save As"
        Me.btnSaveAs.UseVisualStyleBackColor = True
        '
        'btnHelp
        '
        Me.btnHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHelp.Location = New System.Drawing.Point(510, 320)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(115, 36)
        Me.btnHelp.TabIndex = 8
        Me.btnHelp.Text = "Help"
        Me.btnHelp.UseVisualStyleBackColor = True
        '
        'btnUp
        '
        Me.btnUp.BackColor = System.Drawing.Color.Green
        Me.btnUp.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUp.ForeColor = System.Drawing.Color.White
        Me.btnUp.Location = New System.Drawing.Point(510, 372)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(55, 44)
        Me.btnUp.TabIndex = 9
        Me.btnUp.Text = "▲"
        Me.btnUp.UseVisualStyleBackColor = False
        '
        'btnDown
        '
        Me.btnDown.BackColor = System.Drawing.Color.Green
        Me.btnDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDown.ForeColor = System.Drawing.Color.White
        Me.btnDown.Location = New System.Drawing.Point(570, 372)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(55, 44)
        Me.btnDown.TabIndex = 10
        Me.btnDown.Text = "▼"
        Me.btnDown.UseVisualStyleBackColor = False
        '
        'btnSection
        '
        Me.btnSection.Enabled = False
        Me.btnSection.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSection.Location = New System.Drawing.Point(12, 424)
        Me.btnSection.Name = "btnSection"
        Me.btnSection.Size = New System.Drawing.Size(115, 36)
        Me.btnSection.TabIndex = 11
        Me.btnSection.Text = "Section"
        Me.btnSection.UseVisualStyleBackColor = True
        '
        'picLogo
        '
        Me.picLogo.Image = CType(resources.GetObject("picLogo.Image"), System.Drawing.Image)
        Me.picLogo.Location = New System.Drawing.Point(522, 430)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(90, 24)
        Me.picLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picLogo.TabIndex = 12
        Me.picLogo.TabStop = False
        '
        'lblEdit
        '
        Me.lblEdit.Location = New System.Drawing.Point(140, 432)
        Me.lblEdit.Name = "lblEdit"
        Me.lblEdit.Size = New System.Drawing.Size(10, 13)
        Me.lblEdit.TabIndex = 13
        Me.lblEdit.Text = ""
        Me.lblEdit.Visible = False
        '
        'chkNewline
        '
        Me.chkNewline.Location = New System.Drawing.Point(140, 432)
        Me.chkNewline.Name = "chkNewline"
        Me.chkNewline.Size = New System.Drawing.Size(10, 13)
        Me.chkNewline.TabIndex = 14
        Me.chkNewline.Text = ""
        Me.chkNewline.Visible = False
        '
        'lblFind
        '
        Me.lblFind.Location = New System.Drawing.Point(140, 432)
        Me.lblFind.Name = "lblFind"
        Me.lblFind.Size = New System.Drawing.Size(10, 13)
        Me.lblFind.TabIndex = 15
        Me.lblFind.Text = ""
        Me.lblFind.Visible = False
        '
        'lblSection
        '
        Me.lblSection.Location = New System.Drawing.Point(140, 432)
        Me.lblSection.Name = "lblSection"
        Me.lblSection.Size = New System.Drawing.Size(10, 13)
        Me.lblSection.TabIndex = 16
        Me.lblSection.Text = ""
        Me.lblSection.Visible = False
        '
        'txtPrefix
        '
        Me.txtPrefix.Location = New System.Drawing.Point(140, 432)
        Me.txtPrefix.Name = "txtPrefix"
        Me.txtPrefix.Size = New System.Drawing.Size(10, 13)
        Me.txtPrefix.TabIndex = 17
        Me.txtPrefix.Text = ""
        Me.txtPrefix.Visible = False
        '
        'lblRemove
        '
        Me.lblRemove.Location = New System.Drawing.Point(140, 432)
        Me.lblRemove.Name = "lblRemove"
        Me.lblRemove.Size = New System.Drawing.Size(10, 13)
        Me.lblRemove.TabIndex = 18
        Me.lblRemove.Text = ""
        Me.lblRemove.Visible = False
        '
        'lblUserHelpTopic
        '
        Me.lblUserHelpTopic.Location = New System.Drawing.Point(140, 432)
        Me.lblUserHelpTopic.Name = "lblUserHelpTopic"
        Me.lblUserHelpTopic.Size = New System.Drawing.Size(10, 13)
        Me.lblUserHelpTopic.TabIndex = 19
        Me.lblUserHelpTopic.Text = "0"
        Me.lblUserHelpTopic.Visible = False
        '
        'chkLogoClicked
        '
        Me.chkLogoClicked.Location = New System.Drawing.Point(140, 432)
        Me.chkLogoClicked.Name = "chkLogoClicked"
        Me.chkLogoClicked.Size = New System.Drawing.Size(10, 13)
        Me.chkLogoClicked.TabIndex = 20
        Me.chkLogoClicked.Text = ""
        Me.chkLogoClicked.Visible = False
        '
        'fbdSaveAs
        '
        Me.fbdSaveAs.Description = "Save the list to this folder"
        '
        'frmToDo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(640, 472)
        Me.Controls.Add(Me.chkLogoClicked)
        Me.Controls.Add(Me.lblUserHelpTopic)
        Me.Controls.Add(Me.lblRemove)
        Me.Controls.Add(Me.txtPrefix)
        Me.Controls.Add(Me.lblSection)
        Me.Controls.Add(Me.lblFind)
        Me.Controls.Add(Me.chkNewline)
        Me.Controls.Add(Me.lblEdit)
        Me.Controls.Add(Me.picLogo)
        Me.Controls.Add(Me.btnSection)
        Me.Controls.Add(Me.btnDown)
        Me.Controls.Add(Me.btnUp)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.btnSaveAs)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnFind)
        Me.Controls.Add(Me.btnCopy)
        Me.Controls.Add(Me.btnRemove)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.lstToDo)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmToDo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ToDo"
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lstToDo As ListBox
    Friend WithEvents btnAdd As Button
    Friend WithEvents btnEdit As Button
    Friend WithEvents btnRemove As Button
    Friend WithEvents btnCopy As Button
    Friend WithEvents btnFind As Button
    Friend WithEvents btnSave As Button
    Friend WithEvents btnSaveAs As Button
    Friend WithEvents btnHelp As Button
    Friend WithEvents btnUp As Button
    Friend WithEvents btnDown As Button
    Friend WithEvents btnSection As Button
    Friend WithEvents picLogo As PictureBox
    Friend WithEvents lblEdit As Label
    Friend WithEvents chkNewline As CheckBox
    Friend WithEvents lblFind As Label
    Friend WithEvents lblSection As Label
    Friend WithEvents txtPrefix As TextBox
    Friend WithEvents lblRemove As Label
    Friend WithEvents lblUserHelpTopic As Label
    Friend WithEvents chkLogoClicked As CheckBox
    Friend WithEvents fbdSaveAs As FolderBrowserDialog
End Class
