<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TicTacToeForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If Not (Me.components Is Nothing) Then
                    Me.components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TopLeftButton = New System.Windows.Forms.Button()
        Me.TopMiddleButton = New System.Windows.Forms.Button()
        Me.TopRightButton = New System.Windows.Forms.Button()
        Me.MiddleRightButton = New System.Windows.Forms.Button()
        Me.CenterButton = New System.Windows.Forms.Button()
        Me.MiddleLeftButton = New System.Windows.Forms.Button()
        Me.BottomLeftButton = New System.Windows.Forms.Button()
        Me.BottomMiddleButton = New System.Windows.Forms.Button()
        Me.BottomRightButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'TopLeftButton
        '
        Me.TopLeftButton.Location = New System.Drawing.Point(26, 25)
        Me.TopLeftButton.Name = "TopLeftButton"
        Me.TopLeftButton.Size = New System.Drawing.Size(50, 50)
        Me.TopLeftButton.TabIndex = 0
        Me.TopLeftButton.Text = "Button1"
        Me.TopLeftButton.UseVisualStyleBackColor = True
        '
        'TopMiddleButton
        '
        Me.TopMiddleButton.Location = New System.Drawing.Point(82, 25)
        Me.TopMiddleButton.Name = "TopMiddleButton"
        Me.TopMiddleButton.Size = New System.Drawing.Size(50, 50)
        Me.TopMiddleButton.TabIndex = 1
        Me.TopMiddleButton.Text = "Button2"
        Me.TopMiddleButton.UseVisualStyleBackColor = True
        '
        'TopRightButton
        '
        Me.TopRightButton.Location = New System.Drawing.Point(138, 25)
        Me.TopRightButton.Name = "TopRightButton"
        Me.TopRightButton.Size = New System.Drawing.Size(50, 50)
        Me.TopRightButton.TabIndex = 2
        Me.TopRightButton.Text = "Button3"
        Me.TopRightButton.UseVisualStyleBackColor = True
        '
        'MiddleRightButton
        '
        Me.MiddleRightButton.Location = New System.Drawing.Point(138, 81)
        Me.MiddleRightButton.Name = "MiddleRightButton"
        Me.MiddleRightButton.Size = New System.Drawing.Size(50, 50)
        Me.MiddleRightButton.TabIndex = 5
        Me.MiddleRightButton.Text = "Button6"
        Me.MiddleRightButton.UseVisualStyleBackColor = True
        '
        'CenterButton
        '
        Me.CenterButton.Location = New System.Drawing.Point(82, 81)
        Me.CenterButton.Name = "CenterButton"
        Me.CenterButton.Size = New System.Drawing.Size(50, 50)
        Me.CenterButton.TabIndex = 4
        Me.CenterButton.Text = "Button5"
        Me.CenterButton.UseVisualStyleBackColor = True
        '
        'MiddleLeftButton
        '
        Me.MiddleLeftButton.Location = New System.Drawing.Point(26, 81)
        Me.MiddleLeftButton.Name = "MiddleLeftButton"
        Me.MiddleLeftButton.Size = New System.Drawing.Size(50, 50)
        Me.MiddleLeftButton.TabIndex = 3
        Me.MiddleLeftButton.Text = "Button4"
        Me.MiddleLeftButton.UseVisualStyleBackColor = True
        '
        'BottomLeftButton
        '
        Me.BottomLeftButton.Location = New System.Drawing.Point(26, 137)
        Me.BottomLeftButton.Name = "BottomLeftButton"
        Me.BottomLeftButton.Size = New System.Drawing.Size(50, 50)
        Me.BottomLeftButton.TabIndex = 6
        Me.BottomLeftButton.Text = "Button7"
        Me.BottomLeftButton.UseVisualStyleBackColor = True
        '
        'BottomMiddleButton
        '
        Me.BottomMiddleButton.Location = New System.Drawing.Point(82, 137)
        Me.BottomMiddleButton.Name = "BottomMiddleButton"
        Me.BottomMiddleButton.Size = New System.Drawing.Size(50, 50)
        Me.BottomMiddleButton.TabIndex = 7
        Me.BottomMiddleButton.Text = "Button8"
        Me.BottomMiddleButton.UseVisualStyleBackColor = True
        '
        'BottomRightButton
        '
        Me.BottomRightButton.Location = New System.Drawing.Point(138, 137)
        Me.BottomRightButton.Name = "BottomRightButton"
        Me.BottomRightButton.Size = New System.Drawing.Size(50, 50)
        Me.BottomRightButton.TabIndex = 8
        Me.BottomRightButton.Text = "Button9"
        Me.BottomRightButton.UseVisualStyleBackColor = True
        '
        'TicTacToeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 261)
        Me.Controls.Add(Me.BottomRightButton)
        Me.Controls.Add(Me.BottomMiddleButton)
        Me.Controls.Add(Me.BottomLeftButton)
        Me.Controls.Add(Me.MiddleLeftButton)
        Me.Controls.Add(Me.CenterButton)
        Me.Controls.Add(Me.MiddleRightButton)
        Me.Controls.Add(Me.TopRightButton)
        Me.Controls.Add(Me.TopMiddleButton)
        Me.Controls.Add(Me.TopLeftButton)
        Me.Name = "TicTacToeForm"
        Me.Text = "TicTacToe"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TopLeftButton As System.Windows.Forms.Button
    Friend WithEvents TopMiddleButton As System.Windows.Forms.Button
    Friend WithEvents TopRightButton As System.Windows.Forms.Button
    Friend WithEvents MiddleRightButton As System.Windows.Forms.Button
    Friend WithEvents CenterButton As System.Windows.Forms.Button
    Friend WithEvents MiddleLeftButton As System.Windows.Forms.Button
    Friend WithEvents BottomLeftButton As System.Windows.Forms.Button
    Friend WithEvents BottomMiddleButton As System.Windows.Forms.Button
    Friend WithEvents BottomRightButton As System.Windows.Forms.Button

End Class
