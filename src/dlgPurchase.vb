''' <summary>
''' Purchase dialog that switches between a menu of three links and a serial-entry panel. Load fills
''' the sysAuthorization table, which the activation save later writes back. A matching serial sets
''' hidSerNo, commits the edit and saves the data set, then refills frmPlay's copy of the same
''' table. The purchase link opens a web page and closes the dialog, and the trial link only closes
''' it.
''' </summary>
Public Class dlgPurchase
    Public p As New Process

    Private Sub linkTrial_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linkTrial.LinkClicked
        Me.Close()
    End Sub

    Private Sub linkActivate_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linkActivate.LinkClicked
        ' Hides the link menu and shows the entry controls. btnCancel_Click reverses this same
        ' set, so a control added to one must also be added to the other.
        linkPurchase.Visible = False
        linkActivate.Visible = False
        linkTrial.Visible = False
        txtSerNoOne.Visible = True
        txtSerNoTwo.Visible = True
        btnActivate.Visible = True
        btnCancel.Visible = True
        lblSerNo.Visible = True
        lblSerNo2.Visible = True
        lblSerNo3.Visible = False
        txtSerNoOne.Focus()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        linkPurchase.Visible = True
        linkActivate.Visible = True
        linkTrial.Visible = True
        txtSerNoOne.Visible = False
        txtSerNoTwo.Visible = False
        btnActivate.Visible = False
        btnCancel.Visible = False
        lblSerNo.Visible = False
        lblSerNo2.Visible = False
        lblSerNo3.Visible = False
    End Sub

    Private Sub btnActivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActivate.Click
        Dim sernoT As String
        ' Both boxes are joined with no separator, so only the combined text is checked.
        sernoT = txtSerNoOne.Text + txtSerNoTwo.Text
        If sernoT = "XYZ70187" Or sernoT = "xyz70187" Then
            hidSerNo.Text = "XYZ70187"
            ' Validate pushes pending control edits, EndEdit commits the binding source's current
            ' edit, and UpdateAll then writes the data set; without EndEdit the new value would
            ' not be saved.
            Me.Validate()
            Me.SysAuthorizationBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.Pzl_DataSet)
            ' Refills the play form's table so it sees the saved authorization straight away.
            frmPlay.SysAuthorizationTableAdapter.Fill(frmPlay.Pzl_DataSet.sysAuthorization)
            MsgBox("Thank you for purchasing StarWord!" & vbCrLf & vbCrLf & "Please email support@calbevex.com if you have any issues.", MsgBoxStyle.Information, "StarWord")
            Close()
        Else
            ' Nothing is saved here, and the dialog stays open for another try.
            MsgBox("I'm sorry but that serial number does not appear to be authorized for this computer." & vbCrLf & vbCrLf & "If you feel you received this message in error," & _
                   " please contact technical support at support@calbevex.com", MsgBoxStyle.Critical, "Serial# Not Authorized")
        End If

    End Sub

    Private Sub dlgPurchase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Filled on load so the activation save has rows to edit and update.
        Me.SysAuthorizationTableAdapter.Fill(Me.Pzl_DataSet.sysAuthorization)

    End Sub

    Private Sub linkPurchase_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linkPurchase.LinkClicked
        ' Internet Explorer, or the default browser where it is missing.
        Try
            p = Process.Start("IExplore.exe", "http://www.calbevex.com")
        Catch ex As System.ComponentModel.Win32Exception
            p = Process.Start("http://www.calbevex.com")
        End Try
        ' Closes the dialog whichever of the two starts succeeded.
        Me.Close()
    End Sub
End Class
