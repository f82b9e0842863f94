Partial Class frmTime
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmTime))
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnTime = New System.Windows.Forms.Button
        Me.txtTimeUTC = New System.Windows.Forms.TextBox
        Me.txtTimeLocal = New System.Windows.Forms.TextBox
        Me.txtSerialLocal = New System.Windows.Forms.TextBox
        Me.txtSerialUTC = New System.Windows.Forms.TextBox
        Me.txtIntLocal = New System.Windows.Forms.TextBox
        Me.txtIntUTC = New System.Windows.Forms.TextBox
        Me.txtDTSLocal = New System.Windows.Forms.TextBox
        Me.txtDTSUTC = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(240, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Click Get Time to return server time."
        '
        'btnTime
        '
        Me.btnTime.Location = New System.Drawing.Point(224, 312)
        Me.btnTime.Name = "btnTime"
        Me.btnTime.TabIndex = 2
        Me.btnTime.Text = "Get Time"
        '
        'txtTimeUTC
        '
        Me.txtTimeUTC.Location = New System.Drawing.Point(16, 104)
        Me.txtTimeUTC.Name = "txtTimeUTC"
        Me.txtTimeUTC.Size = New System.Drawing.Size(136, 20)
        Me.txtTimeUTC.TabIndex = 4
        Me.txtTimeUTC.Text = ""
        '
        'txtTimeLocal
        '
        Me.txtTimeLocal.Location = New System.Drawing.Point(160, 104)
        Me.txtTimeLocal.Name = "txtTimeLocal"
        Me.txtTimeLocal.Size = New System.Drawing.Size(136, 20)
        Me.txtTimeLocal.TabIndex = 5
        Me.txtTimeLocal.Text = ""
        '
        'txtSerialLocal
        '
        Me.txtSerialLocal.Location = New System.Drawing.Point(160, 160)
        Me.txtSerialLocal.Name = "txtSerialLocal"
        Me.txtSerialLocal.Size = New System.Drawing.Size(136, 20)
        Me.txtSerialLocal.TabIndex = 7
        Me.txtSerialLocal.Text = ""
        '
        'txtSerialUTC
        '
        Me.txtSerialUTC.Location = New System.Drawing.Point(16, 160)
        Me.txtSerialUTC.Name = "txtSerialUTC"
        Me.txtSerialUTC.Size = New System.Drawing.Size(136, 20)
        Me.txtSerialUTC.TabIndex = 6
        Me.txtSerialUTC.Text = ""
        '
        'txtIntLocal
        '
        Me.txtIntLocal.Location = New System.Drawing.Point(160, 216)
        Me.txtIntLocal.Name = "txtIntLocal"
        Me.txtIntLocal.Size = New System.Drawing.Size(136, 20)
        Me.txtIntLocal.TabIndex = 9
        Me.txtIntLocal.Text = ""
        '
        'txtIntUTC
        '
        Me.txtIntUTC.Location = New System.Drawing.Point(16, 216)
        Me.txtIntUTC.Name = "txtIntUTC"
        Me.txtIntUTC.Size = New System.Drawing.Size(136, 20)
        Me.txtIntUTC.TabIndex = 8
        Me.txtIntUTC.Text = ""
        '
        'txtDTSLocal
        '
        Me.txtDTSLocal.Location = New System.Drawing.Point(160, 272)
        Me.txtDTSLocal.Name = "txtDTSLocal"
        Me.txtDTSLocal.Size = New System.Drawing.Size(136, 20)
        Me.txtDTSLocal.TabIndex = 11
        Me.txtDTSLocal.Text = ""
        '
        'txtDTSUTC
        '
        Me.txtDTSUTC.Location = New System.Drawing.Point(16, 272)
        Me.txtDTSUTC.Name = "txtDTSUTC"
        Me.txtDTSUTC.Size = New System.Drawing.Size(136, 20)
        Me.txtDTSUTC.TabIndex = 10
        Me.txtDTSUTC.Text = ""
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 88)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 16)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "UTC Time:"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(160, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 16)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Local Time:"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 144)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(128, 16)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "UTC Time Serial:"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(16, 200)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(128, 16)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "UTC Time Integer:"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(16, 256)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(128, 16)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "UTC Time DTS:"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(160, 144)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(128, 16)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "Local Time Serial:"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(160, 200)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(128, 16)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "Local Time Integer:"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(160, 256)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(128, 16)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "Local Time DTS:"
        '
        'frmTime
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(312, 349)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtDTSLocal)
        Me.Controls.Add(Me.txtDTSUTC)
        Me.Controls.Add(Me.txtIntLocal)
        Me.Controls.Add(Me.txtIntUTC)
        Me.Controls.Add(Me.txtSerialLocal)
        Me.Controls.Add(Me.txtSerialUTC)
        Me.Controls.Add(Me.txtTimeLocal)
        Me.Controls.Add(Me.txtTimeUTC)
        Me.Controls.Add(Me.btnTime)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmTime"
        Me.Text = "Time Service Client - VB.NET"
        Me.ResumeLayout(False)

    End Sub

#End Region

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnTime As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtTimeUTC As System.Windows.Forms.TextBox
    Friend WithEvents txtTimeLocal As System.Windows.Forms.TextBox
    Friend WithEvents txtSerialLocal As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtSerialUTC As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtDTSLocal As System.Windows.Forms.TextBox
    Friend WithEvents txtDTSUTC As System.Windows.Forms.TextBox
    Friend WithEvents txtIntLocal As System.Windows.Forms.TextBox
    Friend WithEvents txtIntUTC As System.Windows.Forms.TextBox

End Class
