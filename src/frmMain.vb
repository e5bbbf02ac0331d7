''' <summary>
''' Converts a code between decimal, hexadecimal, octal and character form, with one text box for
''' each. Umrechnen reads the first non-empty box in the order decimal, hex, octal, character and
''' fills in the other three. An entry that cannot be converted is replaced with "keine Zahl" and
''' the box turns tomato red. Reset has to come before a new entry: a filled or marked decimal box
''' would otherwise be picked again first, and a marked box would fail again.
''' </summary>
Public Class frmMain
    Private Sub cmdUmrechnen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUmrechnen.Click  'Wenn der Button "Umrechnen" geklickt wird
        If Not txtDez.Text = "" Then                        'wird geprüft wo die Eingabe ist
            If IsNumeric(txtDez.Text) = True Then           'und die eingegebenen Werte werden in die anderen Felder geschrieben
                ' Chr goes first, so that a code with no character (here one outside 0 to 255) is
                ' marked before any field is written.
                Try
                    txtASCII.Text = Chr(txtDez.Text)
                    txtHex.Text = Hex(txtDez.Text)
                    txtOkt.Text = Oct(txtDez.Text)
                Catch
                    txtDez.Text = "keine Zahl"
                    txtDez.BackColor = Color.Tomato
                End Try
            Else
                txtDez.Text = "keine Zahl"
                txtDez.BackColor = Color.Tomato
            End If
        ElseIf Not txtHex.Text = "" Then
            Try
                ' The &H prefix makes CInt parse the box as hexadecimal, so "41" gives 65, the
                ' character "A" and octal "101". If the parse fails, the exception comes before
                ' any other box is written.
                txtASCII.Text = Chr(CInt("&H" + txtHex.Text))
                txtDez.Text = CInt("&H" + txtHex.Text)
                txtOkt.Text = Oct(CInt("&H" + txtHex.Text))
            Catch
                txtHex.Text = "keine Zahl"
                txtHex.BackColor = Color.Tomato
            End Try
        ElseIf Not txtOkt.Text = "" Then
            Try
                txtASCII.Text = Chr(CInt("&O" + txtOkt.Text))
                txtDez.Text = CInt("&O" + txtOkt.Text)
                txtHex.Text = Hex(CInt("&O" + txtOkt.Text))
            Catch
                txtOkt.Text = "keine Zahl"
                txtOkt.BackColor = Color.Tomato
            End Try
        ElseIf Not txtASCII.Text = "" Then
            ' Asc reads only the first character, so "AB" gives 65, hex 41 and octal 101.
            txtDez.Text = Asc(txtASCII.Text)
            txtHex.Text = Hex(Asc(txtASCII.Text))
            txtOkt.Text = Oct(Asc(txtASCII.Text))
        End If
    End Sub

    Private Sub cmdReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReset.Click
        txtDez.Text = ""
        txtHex.Text = ""
        txtOkt.Text = ""
        txtASCII.Text = ""
        ' The character box is not reset to the window colour because no branch ever colours it.
        txtDez.BackColor = SystemColors.Window
        txtHex.BackColor = SystemColors.Window
        txtOkt.BackColor = SystemColors.Window
    End Sub

    Private Sub cmdHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHelp.Click
        MsgBox("Programmiert von Erik Sommerfeld" & vbNewLine & "Version: 0.1", MsgBoxStyle.Information, "About...") 'Info Box
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://www.ascii-tabelle.at")
    End Sub
End Class
