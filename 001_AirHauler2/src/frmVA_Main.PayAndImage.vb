' Lets an admin set the virtual airline's pilot salary scheme, moves a pilot's held pay into their
' personal bank account, and shows the airline's image. Each routine builds a new Player to read
' the company ID and credentials, then calls server pages under VAURL. Pay retrieval also updates
' personal cash and the ledger, and refreshes the personal finance form when it is open.
Imports System.Net
Imports DevExpress.XtraEditors.Controls
Imports System.IO
Imports System.Char

Partial Public Class frmVA_Main
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Shows the pay schedule dialog filled in from the two labels and, on OK, posts the chosen
    ''' scheme and rate; the labels change only if the server answers exactly "OK".
    ''' </summary>
    Private Sub SimpleButton9_Click(sender As Object, e As EventArgs) Handles SimpleButton9.Click
        If VA_CheckAdmin() = True Then
            ' they are an admin, continue to set up and run

            Dim Frm As New frmPaySchedule
            Frm.StartPosition = FormStartPosition.CenterParent
            ' The label holds the rate with a " %" suffix; once that is removed, the text is
            ' converted implicitly to Double, so non-numeric text throws here.
            Dim def_pay As Double = Trim(Replace(lblDefaultPay.Text, " %", ""))
            Frm.CalcEdit1.Value = def_pay
            Frm.ComboBoxEdit1.Text = lblSalScheme.Text
            Dim drsp As DialogResult
            drsp = Frm.ShowDialog
            Dim pval As Double
            pval = Frm.CalcEdit1.Value
            Dim sval As String
            sval = Frm.ComboBoxEdit1.Text
            ' Scheme "None" always sends a rate of 0, so 12.5 with "None" posts "None;0;".
            If sval = "None" Then
                pval = 0
            End If
            If drsp = Windows.Forms.DialogResult.OK Then
                ' setup salary scheme now
                Dim p As New Player
                ' Fields are joined with ";" and end with a trailing ";", in the order company ID,
                ' email, password, scheme, rate.
                Dim VAS As String = p.VACompanyID & ";" & p.VAEmailAddress & ";" & p.VAUserPassword & ";" & sval & ";" & pval.ToString & ";"
                Dim retval As String
                retval = post_text_to_web(VAURL & "VA/POST/VASalSet.aspx", VAS)
                If retval = "OK" Then
                    MessageBox("Pilot Salary Scheme Updated!", "Success!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    lblDefaultPay.Text = FormatNumber(pval, 2)
                    lblSalScheme.Text = sval
                Else
                    MessageBox("Unable to set Salary Scheme!", "Failed!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
            Else
                ' cancel clicked.. do nothing
            End If

            Frm.Dispose()
        Else
            ' No permission to do this..
            MessageBox("You do not have Admin Permissions!", "No Permission!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub


    ''' <summary>
    ''' Asks the pilot only when the server reports a positive held balance; a retrieval that
    ''' returns 0 or less adds nothing locally.
    ''' </summary>
    Private Sub do_check_VA_Pay_pot()
        Dim p As New Player
        Dim bal As Double
        bal = p.VA_CheckPay
        If bal > 0 Then
            Dim dr As DialogResult
            dr = MessageBox("You have " & FormatCurrency(bal, 2) & " of Pay in your VA Holding Account.  Retrieve that money now?", "Outstanding Pay Available", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If dr = Windows.Forms.DialogResult.Yes Then
                ' get that money out from the VAs account
                Dim amt As Double
                amt = p.VA_Retrieve_Pay
                If amt > 0 Then
                    MessageBox(FormatCurrency(amt, 2) & " was added to your Personal Bank Account", "Success!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ' now place it in the players Personal Bank Account..
                    player_add_cash(amt)
                    Personal_finance_add_entry(amt, 18, "Virtual Airline Pay", Now, 1, 0) ' add it to bank account

                    If isMyPersonalOpen = True Then
                        myPersonalFrm.populate_cash()
                        myPersonalFrm.populate_ledger()
                    End If
                Else
                    MessageBox("There were no funds to retrieve at this time", "Nothing in VA Pay Holding Account!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
                bal = 0

                ' Reads the balance from the server again instead of assuming zero, so the box
                ' shows what is left after the retrieval attempt.
                bal = p.VA_CheckPay
                txtHolding.Text = FormatCurrency(bal, 2)
            End If
        End If

    End Sub
    Private Sub SimpleButton10_Click(sender As Object, e As EventArgs)
    End Sub


    ''' <summary>
    ''' Downloads the company's image bytes and decodes them into the picture box; any download or
    ''' decode error is swallowed, which leaves the previous image in place.
    ''' </summary>
    Sub get_Image()
        Try
            Dim wClient As New WebClient()
            Dim p As New Player
            Dim imgURL As String = VAURL & "VA/POST/GetFile.aspx?Id=" & p.VACompanyID.ToString 'Dynamic Image URL
            Dim bmpimg As Bitmap

            bmpimg = CType(Drawing.Image.FromStream(New MemoryStream(wClient.DownloadData(imgURL))), Bitmap)
            PictureEdit1.Image = bmpimg
        Catch ex As Exception

        End Try


    End Sub

End Class
