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
    Friend WithEvents txtOut As System.Windows.Forms.TextBox
    Friend WithEvents btnDisplay As System.Windows.Forms.Button
    Friend WithEvents btnMen As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnWomen As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.btnMen = New System.Windows.Forms.Button
        Me.btnWomen = New System.Windows.Forms.Button
        Me.btnClear = New System.Windows.Forms.Button
        Me.btnDisplay = New System.Windows.Forms.Button
        Me.txtOut = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'btnMen
        '
        Me.btnMen.Location = New System.Drawing.Point(40, 218)
        Me.btnMen.Name = "btnMen"
        Me.btnMen.Size = New System.Drawing.Size(296, 32)
        Me.btnMen.TabIndex = 0
        Me.btnMen.Text = "Put men's names in the array"
        Me.btnMen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnWomen
        '
        Me.btnWomen.Location = New System.Drawing.Point(40, 258)
        Me.btnWomen.Name = "btnWomen"
        Me.btnWomen.Size = New System.Drawing.Size(296, 32)
        Me.btnWomen.TabIndex = 1
        Me.btnWomen.Text = "Put women's names in the array"
        Me.btnWomen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(40, 298)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(296, 32)
        Me.btnClear.TabIndex = 2
        Me.btnClear.Text = "Clear the array"
        Me.btnClear.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnDisplay
        '
        Me.btnDisplay.Location = New System.Drawing.Point(40, 338)
        Me.btnDisplay.Name = "btnDisplay"
        Me.btnDisplay.Size = New System.Drawing.Size(296, 32)
        Me.btnDisplay.TabIndex = 3
        Me.btnDisplay.Text = "Display the names in the array"
        Me.btnDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtOut
        '
        Me.txtOut.Location = New System.Drawing.Point(40, 26)
        Me.txtOut.MaxLength = 1000
        Me.txtOut.Multiline = True
        Me.txtOut.Name = "txtOut"
        Me.txtOut.Size = New System.Drawing.Size(296, 152)
        Me.txtOut.TabIndex = 4
        Me.txtOut.Text = ""
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(9, 22)
        Me.ClientSize = New System.Drawing.Size(376, 397)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtOut, Me.btnDisplay, Me.btnClear, Me.btnWomen, Me.btnMen})
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Form1"
        Me.Text = "Array with constant subscripts"
        Me.ResumeLayout(False)

    End Sub

End Class
