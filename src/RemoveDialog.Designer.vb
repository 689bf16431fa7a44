<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RemoveDialog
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Delay = New System.Windows.Forms.CheckBox()
        Me.Position = New System.Windows.Forms.CheckBox()
        Me.MEvent = New System.Windows.Forms.CheckBox()
        Me.KDown = New System.Windows.Forms.CheckBox()
        Me.KUp = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.All = New System.Windows.Forms.CheckBox()
        Me.PStart = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(108, 233)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(228, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Please select events you would like to remove:"
        '
        'Delay
        '
        Me.Delay.AutoSize = True
        Me.Delay.Location = New System.Drawing.Point(13, 18)
        Me.Delay.Name = "Delay"
        Me.Delay.Size = New System.Drawing.Size(119, 17)
        Me.Delay.TabIndex = 2
        Me.Delay.Text = "Delay (Miliiseconds)"
        Me.Delay.UseVisualStyleBackColor = True
        '
        'Position
        '
        Me.Position.AutoSize = True
        Me.Position.Location = New System.Drawing.Point(13, 41)
        Me.Position.Name = "Position"
        Me.Position.Size = New System.Drawing.Size(98, 17)
        Me.Position.TabIndex = 2
        Me.Position.Text = "Mouse Position"
        Me.Position.UseVisualStyleBackColor = True
        '
        'MEvent
        '
        Me.MEvent.AutoSize = True
        Me.MEvent.Location = New System.Drawing.Point(13, 64)
        Me.MEvent.Name = "MEvent"
        Me.MEvent.Size = New System.Drawing.Size(89, 17)
        Me.MEvent.TabIndex = 2
        Me.MEvent.Text = "Mouse Event"
        Me.MEvent.UseVisualStyleBackColor = True
        '
        'KDown
        '
        Me.KDown.AutoSize = True
        Me.KDown.Location = New System.Drawing.Point(13, 87)
        Me.KDown.Name = "KDown"
        Me.KDown.Size = New System.Drawing.Size(75, 17)
        Me.KDown.TabIndex = 2
        Me.KDown.Text = "Key Down"
        Me.KDown.UseVisualStyleBackColor = True
        '
        'KUp
        '
        Me.KUp.AutoSize = True
        Me.KUp.Location = New System.Drawing.Point(13, 110)
        Me.KUp.Name = "KUp"
        Me.KUp.Size = New System.Drawing.Size(61, 17)
        Me.KUp.TabIndex = 2
        Me.KUp.Text = "Key Up"
        Me.KUp.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.All)
        Me.GroupBox1.Controls.Add(Me.PStart)
        Me.GroupBox1.Controls.Add(Me.KUp)
        Me.GroupBox1.Controls.Add(Me.Delay)
        Me.GroupBox1.Controls.Add(Me.KDown)
        Me.GroupBox1.Controls.Add(Me.Position)
        Me.GroupBox1.Controls.Add(Me.MEvent)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 38)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(217, 181)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Events"
        '
        'All
        '
        Me.All.AutoSize = True
        Me.All.Location = New System.Drawing.Point(13, 156)
        Me.All.Name = "All"
        Me.All.Size = New System.Drawing.Size(70, 17)
        Me.All.TabIndex = 3
        Me.All.Text = "Select All"
        Me.All.UseVisualStyleBackColor = True
        '
        'PStart
        '
        Me.PStart.AutoSize = True
        Me.PStart.Location = New System.Drawing.Point(13, 133)
        Me.PStart.Name = "PStart"
        Me.PStart.Size = New System.Drawing.Size(89, 17)
        Me.PStart.TabIndex = 2
        Me.PStart.Text = "Start Process"
        Me.PStart.UseVisualStyleBackColor = True
        '
        'RemoveDiag
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(266, 274)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RemoveDiag"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Remove Events Dialog"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Delay As System.Windows.Forms.CheckBox
    Friend WithEvents Position As System.Windows.Forms.CheckBox
    Friend WithEvents MEvent As System.Windows.Forms.CheckBox
    Friend WithEvents KDown As System.Windows.Forms.CheckBox
    Friend WithEvents KUp As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents All As System.Windows.Forms.CheckBox
    Friend WithEvents PStart As System.Windows.Forms.CheckBox

End Class
