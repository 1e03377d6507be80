Public Class frmRicercaMan
    Public Sub New(ByVal pos As Point, ByVal size As Point)

        ' This call is required by the designer.
        InitializeComponent()
        Dim s As New Controlli.clsSeriale
        ' Add any initialization after the InitializeComponent() call.
        cmbCom.Items.Clear()
        cmbCom.Items.AddRange(s.Get_Serial)
        If cmbCom.Items.Count > 0 Then cmbCom.SelectedIndex = 0
        Me.StartPosition = FormStartPosition.Manual
        ' pos is the owner's top-left and size its width and height.
        Dim x As Integer = pos.X + (size.X - Me.Width) / 2
        Dim y As Integer = pos.Y + (size.Y - Me.Height) / 2
        Me.Location = New Point(x, y)
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Hide()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Hide()
    End Sub

    Public Function getCom() As String

        ' Nothing when no port is selected.
        Return cmbCom.SelectedItem

    End Function
End Class
