' A form that shows the application's license and records a new one. On load and on cancel,
' licenseStatus clears both text boxes and refills them from the license object's status: 1 shows
' both keys, 0 shows only the product key, and -1 reports an error and closes the form.
' Registering writes the typed key and then checks the status again.
Imports System.Data.SQLite
Namespace FACTURAprj
Public Class REGfrm

    ''' <summary>
    ''' Holds the last value from lic.Status(). 0 means unregistered, and it is the only state in
    ''' which BtnReg writes a key.
    ''' </summary>
    Private Registered As Short = 0
    Private lic As New license.License
    Private lic_status As Short
    Private CH As New CommonHLP


    Private Sub REGfrm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        BtnClose.Left = Width - BtnClose.Width - 20
        Call licenseStatus()
    End Sub

    Private Sub BtnReg_Click(sender As System.Object, e As System.EventArgs) Handles BtnReg.Click
        ' Both boxes must hold non-blank text, otherwise the click does nothing.
        If txtLicense.Text.Trim = "" Or txtProductCode.Text.Trim = "" Then
            Return
        End If

        If Registered = 0 Then
            If Not lic.WriteLicenseKey(txtLicense.Text) Then
                MsgHLP.MakeMessage("Errore scrittura file licenza", MessageBoxIcon.Error)
                Return
            End If
            licenseStatus()
        End If
    End Sub

    Private Sub BtnClose_Click(sender As System.Object, e As System.EventArgs) Handles BtnClose.Click
        Me.Close()
    End Sub

    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles BtnCancel.Click
        Call licenseStatus()
    End Sub

    Private Sub licenseStatus(Optional showMsg As Boolean = True)
        txtProductCode.Text = ""
        txtLicense.Text = ""

        Registered = lic.Status()
        If Registered = 1 Then
            txtProductCode.Text = lic.ProductKey
            txtLicense.Text = lic.LicenseKey
            ' The button is disabled and MainFRM's link is hidden only when showMsg is True, and
            ' every call here leaves it at its default of True.
            If showMsg Then
                MsgHLP.MakeMessage("Software registrato", MessageBoxIcon.Information)
                BtnReg.Enabled = False
                MainFRM.LinkLabel1.Visible = False
            End If
        ElseIf Registered = 0 Then
            txtProductCode.Text = lic.ProductKey
        ElseIf Registered = -1 Then
            MsgHLP.MakeMessage("Errore lettura file licenza o file licenza mancante", MessageBoxIcon.Error)
            Me.Close()
        End If

    End Sub

    Private Sub HyperLinkEdit1_Click(sender As System.Object, e As System.EventArgs) Handles HyperLinkEdit1.Click
        If lic.ProductKey.Length = 0 Then
            Return
        End If

        ' Appends the product key as the pc query parameter to the link's caption.
        HyperLinkEdit1.EditValue = HyperLinkEdit1.Properties.Caption & "?pc=" & lic.ProductKey
    End Sub
End Class
End Namespace
