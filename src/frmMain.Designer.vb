<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.txtDez = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtHex = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtOkt = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtASCII = New System.Windows.Forms.TextBox
        Me.cmdUmrechnen = New System.Windows.Forms.Button
        Me.cmdReset = New System.Windows.Forms.Button
        Me.cmdHelp = New System.Windows.Forms.Button
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.SuspendLayout()
        '
        'txtDez
        '
        Me.txtDez.Location = New System.Drawing.Point(77, 9)
        Me.txtDez.Name = "txtDez"
        Me.txtDez.Size = New System.Drawing.Size(64, 20)
        Me.txtDez.TabIndex = 0
        Me.txtDez.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(24, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Dezimal:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(1, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Hexadezimal:"
        '
        'txtHex
        '
        Me.txtHex.Location = New System.Drawing.Point(77, 31)
        Me.txtHex.Name = "txtHex"
        Me.txtHex.Size = New System.Drawing.Size(64, 20)
        Me.txtHex.TabIndex = 2
        Me.txtHex.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(36, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Oktal:"
        '
        'txtOkt
        '
        Me.txtOkt.Location = New System.Drawing.Point(77, 53)
        Me.txtOkt.Name = "txtOkt"
        Me.txtOkt.Size = New System.Drawing.Size(64, 20)
        Me.txtOkt.TabIndex = 4
        Me.txtOkt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(34, 78)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(37, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "ASCII:"
        '
        'txtASCII
        '
        Me.txtASCII.Location = New System.Drawing.Point(77, 75)
        Me.txtASCII.Name = "txtASCII"
        Me.txtASCII.Size = New System.Drawing.Size(64, 20)
        Me.txtASCII.TabIndex = 6
        Me.txtASCII.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdUmrechnen
        '
        Me.cmdUmrechnen.Location = New System.Drawing.Point(154, 9)
        Me.cmdUmrechnen.Name = "cmdUmrechnen"
        Me.cmdUmrechnen.Size = New System.Drawing.Size(75, 21)
        Me.cmdUmrechnen.TabIndex = 8
        Me.cmdUmrechnen.Text = "Umrechnen"
        Me.cmdUmrechnen.UseVisualStyleBackColor = True
        '
        'cmdReset
        '
        Me.cmdReset.Location = New System.Drawing.Point(154, 31)
        Me.cmdReset.Name = "cmdReset"
        Me.cmdReset.Size = New System.Drawing.Size(74, 20)
        Me.cmdReset.TabIndex = 9
        Me.cmdReset.Text = "Reset"
        Me.cmdReset.UseVisualStyleBackColor = True
        '
        'cmdHelp
        '
        Me.cmdHelp.Location = New System.Drawing.Point(208, 91)
        Me.cmdHelp.Name = "cmdHelp"
        Me.cmdHelp.Size = New System.Drawing.Size(21, 20)
        Me.cmdHelp.TabIndex = 10
        Me.cmdHelp.Text = "?"
        Me.cmdHelp.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(1, 98)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(74, 13)
        Me.LinkLabel1.TabIndex = 11
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "ascii-tabelle.at"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(240, 115)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.cmdHelp)
        Me.Controls.Add(Me.cmdReset)
        Me.Controls.Add(Me.cmdUmrechnen)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtASCII)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtOkt)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtHex)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtDez)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.Text = "ASCII-Converter"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtDez As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtHex As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtOkt As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtASCII As System.Windows.Forms.TextBox
    Friend WithEvents cmdUmrechnen As System.Windows.Forms.Button
    Friend WithEvents cmdReset As System.Windows.Forms.Button
    Friend WithEvents cmdHelp As System.Windows.Forms.Button
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel

End Class
