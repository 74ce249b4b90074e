Option Strict On
Option Explicit On 

Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents btnLast As System.Windows.Forms.Button
    Friend WithEvents btnForward As System.Windows.Forms.Button
    Friend WithEvents btnReverse As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents txtOut As System.Windows.Forms.TextBox
    Friend WithEvents btnFirst As System.Windows.Forms.Button
    Friend WithEvents btnRandom As System.Windows.Forms.Button
    Friend WithEvents btnMiddle As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.btnForward = New System.Windows.Forms.Button()
        Me.btnReverse = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.txtOut = New System.Windows.Forms.TextBox()
        Me.btnFirst = New System.Windows.Forms.Button()
        Me.btnLast = New System.Windows.Forms.Button()
        Me.btnMiddle = New System.Windows.Forms.Button()
        Me.btnRandom = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnForward
        '
        Me.btnForward.Location = New System.Drawing.Point(28, 30)
        Me.btnForward.Name = "btnForward"
        Me.btnForward.Size = New System.Drawing.Size(232, 32)
        Me.btnForward.TabIndex = 0
        Me.btnForward.Text = "Display forward"
        '
        'btnReverse
        '
        Me.btnReverse.Location = New System.Drawing.Point(28, 70)
        Me.btnReverse.Name = "btnReverse"
        Me.btnReverse.Size = New System.Drawing.Size(232, 32)
        Me.btnReverse.TabIndex = 1
        Me.btnReverse.Text = "Display reversed"
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(28, 110)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(232, 32)
        Me.btnClear.TabIndex = 2
        Me.btnClear.Text = "Clear display"
        '
        'txtOut
        '
        Me.txtOut.Location = New System.Drawing.Point(300, 30)
        Me.txtOut.Multiline = True
        Me.txtOut.Name = "txtOut"
        Me.txtOut.Size = New System.Drawing.Size(200, 272)
        Me.txtOut.TabIndex = 3
        Me.txtOut.Text = ""
        '
        'btnFirst
        '
        Me.btnFirst.Location = New System.Drawing.Point(28, 150)
        Me.btnFirst.Name = "btnFirst"
        Me.btnFirst.Size = New System.Drawing.Size(232, 32)
        Me.btnFirst.TabIndex = 4
        Me.btnFirst.Text = "Display first element"
        '
        'btnLast
        '
        Me.btnLast.Location = New System.Drawing.Point(28, 190)
        Me.btnLast.Name = "btnLast"
        Me.btnLast.Size = New System.Drawing.Size(232, 32)
        Me.btnLast.TabIndex = 5
        Me.btnLast.Text = "Display last element"
        '
        'btnMiddle
        '
        Me.btnMiddle.Location = New System.Drawing.Point(28, 230)
        Me.btnMiddle.Name = "btnMiddle"
        Me.btnMiddle.Size = New System.Drawing.Size(232, 32)
        Me.btnMiddle.TabIndex = 6
        Me.btnMiddle.Text = "Display middle element"
        '
        'btnRandom
        '
        Me.btnRandom.Location = New System.Drawing.Point(28, 270)
        Me.btnRandom.Name = "btnRandom"
        Me.btnRandom.Size = New System.Drawing.Size(232, 32)
        Me.btnRandom.TabIndex = 7
        Me.btnRandom.Text = "Display random element"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(9, 22)
        Me.ClientSize = New System.Drawing.Size(528, 333)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnRandom, Me.btnMiddle, Me.btnLast, Me.btnFirst, Me.txtOut, Me.btnClear, Me.btnReverse, Me.btnForward})
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Form1"
        Me.Text = "Looping through an array"
        Me.ResumeLayout(False)

    End Sub

End Class
