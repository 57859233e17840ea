<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class JMain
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
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.NoteTitle = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.NoteList = New System.Windows.Forms.ToolStripComboBox()
        Me.AddNote = New System.Windows.Forms.ToolStripButton()
        Me.NoteCount = New System.Windows.Forms.ToolStripLabel()
        Me.AboutButton = New System.Windows.Forms.ToolStripButton()
        Me.DeleteButton = New System.Windows.Forms.ToolStripButton()
        Me.OptionsButton = New System.Windows.Forms.ToolStripButton()
        Me.NoteText = New System.Windows.Forms.TextBox()
        Me.ToolStrip1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.BackgroundImage = Global.Jubiho.My.Resources.Resources.yellow_top
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NoteTitle, Me.ToolStripSeparator1, Me.NoteList, Me.AddNote})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(784, 43)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStrip2
        '
        Me.ToolStrip2.AutoSize = False
        Me.ToolStrip2.BackgroundImage = Global.Jubiho.My.Resources.Resources.yellow_bottom
        Me.ToolStrip2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NoteCount, Me.AboutButton, Me.DeleteButton, Me.OptionsButton})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 431)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip2.Size = New System.Drawing.Size(784, 30)
        Me.ToolStrip2.TabIndex = 2
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'NoteTitle
        '
        Me.NoteTitle.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.NoteTitle.Margin = New System.Windows.Forms.Padding(15, 0, 5, 0)
        Me.NoteTitle.Name = "NoteTitle"
        Me.NoteTitle.Size = New System.Drawing.Size(210, 43)
        Me.NoteTitle.TextBox.MinimumSize = New System.Drawing.Size(210, 0)
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Margin = New System.Windows.Forms.Padding(0, 10, 0, 10)
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 23)
        '
        'NoteList
        '
        Me.NoteList.AutoSize = False
        Me.NoteList.DropDownHeight = 200
        Me.NoteList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.NoteList.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.NoteList.IntegralHeight = False
        Me.NoteList.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.NoteList.Name = "NoteList"
        Me.NoteList.Size = New System.Drawing.Size(190, 25)
        Me.NoteList.Sorted = True
        '
        'AddNote
        '
        Me.AddNote.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.AddNote.Name = "AddNote"
        Me.AddNote.Size = New System.Drawing.Size(33, 40)
        Me.AddNote.Text = "Add"
        '
        'NoteCount
        '
        Me.NoteCount.Name = "NoteCount"
        Me.NoteCount.Size = New System.Drawing.Size(49, 27)
        Me.NoteCount.Text = "0 notes"
        '
        'AboutButton
        '
        Me.AboutButton.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.AboutButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.AboutButton.Name = "AboutButton"
        Me.AboutButton.Size = New System.Drawing.Size(44, 27)
        Me.AboutButton.Text = "About"
        '
        'DeleteButton
        '
        Me.DeleteButton.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.DeleteButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DeleteButton.Name = "DeleteButton"
        Me.DeleteButton.Size = New System.Drawing.Size(81, 27)
        Me.DeleteButton.Text = "Delete Notes"
        '
        'OptionsButton
        '
        Me.OptionsButton.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.OptionsButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.OptionsButton.Name = "OptionsButton"
        Me.OptionsButton.Size = New System.Drawing.Size(53, 27)
        Me.OptionsButton.Text = "Options"
        '
        'NoteText
        '
        Me.NoteText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NoteText.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.NoteText.Location = New System.Drawing.Point(0, 43)
        Me.NoteText.Multiline = True
        Me.NoteText.Name = "NoteText"
        Me.NoteText.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NoteText.Size = New System.Drawing.Size(784, 388)
        Me.NoteText.TabIndex = 1
        '
        'JMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 461)
        Me.Controls.Add(Me.NoteText)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.ToolStrip2)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Name = "JMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Jubiho"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents NoteTitle As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NoteList As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents AddNote As System.Windows.Forms.ToolStripButton
    Friend WithEvents NoteCount As System.Windows.Forms.ToolStripLabel
    Friend WithEvents AboutButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents DeleteButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents OptionsButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents NoteText As System.Windows.Forms.TextBox
End Class
