Partial Class frmshtml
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
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtout As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmdexit As System.Windows.Forms.Button
    Friend WithEvents txtside As System.Windows.Forms.TextBox
    Friend WithEvents txtheader As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmdGen As System.Windows.Forms.Button
    Friend WithEvents txtmain As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtheader = New System.Windows.Forms.TextBox
        Me.txtside = New System.Windows.Forms.TextBox
        Me.txtmain = New System.Windows.Forms.TextBox
        Me.cmdGen = New System.Windows.Forms.Button
        Me.txtout = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmdexit = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(96, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(424, 48)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "SHTML Generator"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(144, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Header Page"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 112)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(144, 16)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Side Page"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 168)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(144, 16)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Main Page"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtheader
        '
        Me.txtheader.Location = New System.Drawing.Point(16, 80)
        Me.txtheader.Name = "txtheader"
        Me.txtheader.Size = New System.Drawing.Size(128, 20)
        Me.txtheader.TabIndex = 5
        Me.txtheader.Text = ""
        '
        'txtside
        '
        Me.txtside.Location = New System.Drawing.Point(16, 136)
        Me.txtside.Name = "txtside"
        Me.txtside.Size = New System.Drawing.Size(128, 20)
        Me.txtside.TabIndex = 6
        Me.txtside.Text = ""
        '
        'txtmain
        '
        Me.txtmain.Location = New System.Drawing.Point(16, 192)
        Me.txtmain.Name = "txtmain"
        Me.txtmain.Size = New System.Drawing.Size(128, 20)
        Me.txtmain.TabIndex = 7
        Me.txtmain.Text = ""
        '
        'cmdGen
        '
        Me.cmdGen.Location = New System.Drawing.Point(16, 232)
        Me.cmdGen.Name = "cmdGen"
        Me.cmdGen.Size = New System.Drawing.Size(128, 40)
        Me.cmdGen.TabIndex = 9
        Me.cmdGen.Text = "Generator"
        '
        'txtout
        '
        Me.txtout.Location = New System.Drawing.Point(176, 120)
        Me.txtout.Multiline = True
        Me.txtout.Name = "txtout"
        Me.txtout.Size = New System.Drawing.Size(400, 200)
        Me.txtout.TabIndex = 10
        Me.txtout.Text = ""
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(176, 64)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(400, 48)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Copy and Paste Code into Notepad. Take out all the Spaces!!. Save it as Index.sht" & _
        "ml. Load that file along with other html pages. "
        '
        'cmdexit
        '
        Me.cmdexit.Location = New System.Drawing.Point(24, 288)
        Me.cmdexit.Name = "cmdexit"
        Me.cmdexit.Size = New System.Drawing.Size(104, 40)
        Me.cmdexit.TabIndex = 12
        Me.cmdexit.Text = "Exit"
        '
        'frmshtml
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(592, 342)
        Me.Controls.Add(Me.cmdexit)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtout)
        Me.Controls.Add(Me.cmdGen)
        Me.Controls.Add(Me.txtmain)
        Me.Controls.Add(Me.txtside)
        Me.Controls.Add(Me.txtheader)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmshtml"
        Me.Text = "SHTML Generator"
        Me.ResumeLayout(False)

    End Sub

End Class
