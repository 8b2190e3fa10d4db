Partial Class Ergebnis
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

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

    Public WithEvents Anzahl As System.Windows.Forms.TextBox
    Public WithEvents eTime As System.Windows.Forms.TextBox
    Public WithEvents eDat As System.Windows.Forms.TextBox
    Public WithEvents sTime As System.Windows.Forms.TextBox
    Public WithEvents sDat As System.Windows.Forms.TextBox
    Public WithEvents OK As System.Windows.Forms.Button
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Anzahl = New System.Windows.Forms.TextBox
        Me.eTime = New System.Windows.Forms.TextBox
        Me.eDat = New System.Windows.Forms.TextBox
        Me.sTime = New System.Windows.Forms.TextBox
        Me.sDat = New System.Windows.Forms.TextBox
        Me.OK = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Anzahl
        '
        Me.Anzahl.AcceptsReturn = True
        Me.Anzahl.AutoSize = False
        Me.Anzahl.BackColor = System.Drawing.SystemColors.Window
        Me.Anzahl.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Anzahl.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Anzahl.Location = New System.Drawing.Point(200, 72)
        Me.Anzahl.MaxLength = 0
        Me.Anzahl.Name = "Anzahl"
        Me.Anzahl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Anzahl.Size = New System.Drawing.Size(105, 25)
        Me.Anzahl.TabIndex = 25
        Me.Anzahl.Text = ""
        '
        'eTime
        '
        Me.eTime.AcceptsReturn = True
        Me.eTime.AutoSize = False
        Me.eTime.BackColor = System.Drawing.SystemColors.Window
        Me.eTime.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.eTime.ForeColor = System.Drawing.SystemColors.WindowText
        Me.eTime.Location = New System.Drawing.Point(328, 40)
        Me.eTime.MaxLength = 0
        Me.eTime.Name = "eTime"
        Me.eTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.eTime.Size = New System.Drawing.Size(105, 25)
        Me.eTime.TabIndex = 22
        Me.eTime.Text = ""
        '
        'eDat
        '
        Me.eDat.AcceptsReturn = True
        Me.eDat.AutoSize = False
        Me.eDat.BackColor = System.Drawing.SystemColors.Window
        Me.eDat.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.eDat.ForeColor = System.Drawing.SystemColors.WindowText
        Me.eDat.Location = New System.Drawing.Point(200, 40)
        Me.eDat.MaxLength = 0
        Me.eDat.Name = "eDat"
        Me.eDat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.eDat.Size = New System.Drawing.Size(105, 25)
        Me.eDat.TabIndex = 21
        Me.eDat.Text = ""
        '
        'sTime
        '
        Me.sTime.AcceptsReturn = True
        Me.sTime.AutoSize = False
        Me.sTime.BackColor = System.Drawing.SystemColors.Window
        Me.sTime.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.sTime.ForeColor = System.Drawing.SystemColors.WindowText
        Me.sTime.Location = New System.Drawing.Point(328, 8)
        Me.sTime.MaxLength = 0
        Me.sTime.Name = "sTime"
        Me.sTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sTime.Size = New System.Drawing.Size(105, 25)
        Me.sTime.TabIndex = 20
        Me.sTime.Text = ""
        '
        'sDat
        '
        Me.sDat.AcceptsReturn = True
        Me.sDat.AutoSize = False
        Me.sDat.BackColor = System.Drawing.SystemColors.Window
        Me.sDat.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.sDat.ForeColor = System.Drawing.SystemColors.WindowText
        Me.sDat.Location = New System.Drawing.Point(200, 8)
        Me.sDat.MaxLength = 0
        Me.sDat.Name = "sDat"
        Me.sDat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sDat.Size = New System.Drawing.Size(105, 25)
        Me.sDat.TabIndex = 19
        Me.sDat.Text = ""
        '
        'OK
        '
        Me.OK.BackColor = System.Drawing.SystemColors.Control
        Me.OK.Cursor = System.Windows.Forms.Cursors.Default
        Me.OK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OK.Location = New System.Drawing.Point(328, 72)
        Me.OK.Name = "OK"
        Me.OK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OK.Size = New System.Drawing.Size(104, 25)
        Me.OK.TabIndex = 18
        Me.OK.Text = "OK"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(8, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(177, 17)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "Anzahl der bearbeiteten Files"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(8, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(177, 17)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "Enddatum und Endzeitpunkt"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(177, 17)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "Startdatum und Startzeitpunkt"
        '
        'Ergebnis
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(448, 109)
        Me.Controls.Add(Me.Anzahl)
        Me.Controls.Add(Me.eTime)
        Me.Controls.Add(Me.eDat)
        Me.Controls.Add(Me.sTime)
        Me.Controls.Add(Me.sDat)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.Name = "Ergebnis"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ergebnis"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
