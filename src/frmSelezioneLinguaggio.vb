''' <summary>
''' Dialog that lets the user pick Italian or English and exposes the choice in cult as "it" or
''' "en". The constructor preselects the first combo entry when the previous culture is "it" and the
''' second otherwise. OK sets cult before setting DialogResult to OK, while Exit sets Cancel and
''' closes.
''' </summary>
Public Class frmSelezioneLinguaggio
    Private WithEvents frm As Procedura_guidata
    Public cult As String

    Private Sub frmSelezioneLinguaggio_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Hide()
        ' Any index other than 0, including -1 when nothing is selected, gives "en".
        If cmbL.SelectedIndex = 0 Then
            cult = "it"

        Else
            cult = "en"
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub frmEnd(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles frm.FormClosed
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Public Sub New(ByVal oldcult As String)

        ' This call is required by the designer.
        InitializeComponent()
        If oldcult = "it" Then
            Me.cmbL.SelectedIndex = 0
        Else
            Me.cmbL.SelectedIndex = 1
        End If
        ' Add any initialization after the InitializeComponent() call.
    End Sub

End Class
