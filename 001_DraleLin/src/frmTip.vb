' Shows one entry of the public Tips collection, chosen at random on load, and lets the user step
' forward or back through them with buttons or the mouse wheel, wrapping at both ends. The caller
' fills Tips and NomApplication before showing the form. On load, NomApplication is copied into
' commun and used as the window title. Control captions, tooltips and help strings are then read
' from the embedded MsgAstuces resources through txt_Interface. CurrentTip is the 1-based position
' shared by AffichAstuce and AstuceSuivante.
Imports System.Resources
Public Class frmTip

    Dim commun As New MaClasse
    Public NomApplication As String
    Public Tips As New Collection
    Dim CurrentTip As Long

    Private Sub MyBase_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Msg As String = ""
        Try
            ' Must run before the next line, which reads commun.NomApplication for the title.
            InitControle()
            Me.Text = commun.NomApplication
            Internationalisation()
            Randomize()
            ' Rnd returns a value in [0,1), so this yields 1..Count; with Count 4 and Rnd 0.9,
            ' Int(4.6) gives 4.
            CurrentTip = Int(Tips.Count * Rnd() + 1)
            AffichAstuce(CurrentTip)
        Catch
        Finally
            If Msg <> "" Then
                MessageBox.Show(Msg, commun.NomApplication, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End Try
    End Sub

    Private Sub MyBase_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseWheel
        On Error Resume Next

        ' Wheel up (positive Delta) advances, and wheel down goes back.
        If e.Delta > 0 Then
            AstuceSuivante(1)
        Else
            AstuceSuivante(-1)
        End If

    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        On Error Resume Next
        ' On a modal dialog, setting DialogResult closes the form and returns OK to the ShowDialog
        ' caller.
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub cmdNextTip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNextTip.Click
        AstuceSuivante(1)
    End Sub

    Private Sub cmdPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrevious.Click
        AstuceSuivante(-1)
    End Sub

    Private Sub InitControle()
        On Error Resume Next
        commun.NomApplication = Me.NomApplication
    End Sub
    Private Sub Internationalisation()
        Dim Msg As String = ""
        Try
            lblSavez.Text = txt_Interface("txtSavez")
            chkLireAuDemarage.Text = txt_Interface("txtLire")
            cmdOk.Text = txt_Interface("txtOk")
            cmdNextTip.Text = txt_Interface("txtNext")
            cmdPrevious.Text = txt_Interface("txtPrev")

            ToolTip.SetToolTip(cmdOk, txt_Interface("toolOK"))
            ToolTip.SetToolTip(cmdNextTip, txt_Interface("toolNext"))
            ToolTip.SetToolTip(cmdPrevious, txt_Interface("toolPrev"))
            ToolTip.SetToolTip(lblTipText, txt_Interface("toolAstuce"))
            ToolTip.SetToolTip(chkLireAuDemarage, txt_Interface("toolLire"))

            HelpProvider.SetHelpString(cmdOk, txt_Interface("hlpOk"))
            HelpProvider.SetHelpString(cmdNextTip, txt_Interface("hlpNext"))
            HelpProvider.SetHelpString(cmdPrevious, txt_Interface("hlpPrev"))
            HelpProvider.SetHelpString(lblTipText, txt_Interface("hlpAstuce"))
            HelpProvider.SetHelpString(chkLireAuDemarage, txt_Interface("hlpLire"))

        Catch
        Finally
            If Msg <> "" Then
                MessageBox.Show(Msg, commun.NomApplication, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End Try

    End Sub


  
    Public Function txt_Interface(ByVal msg As String) As String
        Try
            ' Loads the resource table compiled into the assembly that contains frmTip; if that
            ' lookup throws, the caption becomes "".
            Dim rm As New ResourceManager("DraleLin.MsgAstuces", GetType(frmTip).Assembly)

            txt_Interface = rm.GetString(msg)
        Catch ex As Exception
            txt_Interface = ""
        End Try
    End Function

    Private Sub AffichAstuce(ByVal Num As Integer)
        On Error Resume Next
        If Tips.Count > 0 Then
            ' Collection indices start at 1, and an out-of-range index is swallowed by On Error
            ' Resume Next.
            lblTipText.Text = Tips.Item(Num)
        End If
    End Sub

    Private Sub AstuceSuivante(ByVal i As Integer)
        On Error Resume Next
        CurrentTip += i
        ' Wraps in both directions: with 3 tips, 3+1 gives 4, which becomes 1, and 1-1 gives 0,
        ' which becomes 3.
        If Tips.Count < CurrentTip Then CurrentTip = 1
        If CurrentTip = 0 Then CurrentTip = Tips.Count

        Call AffichAstuce(CurrentTip)

    End Sub

End Class
