' Shows a disclaimer window whose notice text is assembled when the form loads, and keeps the
' window in its normal size whenever it loads or is activated. The agree button minimizes and
' hides the form, while Button1_Click ends the whole application.
Imports System.Windows.Forms
Public Class Form5
    Public rundisclaim As Integer


    Private Sub Form5_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closed


    End Sub

    ''' <summary>
    ''' Activated fires each time the form regains focus, so a minimized or maximized window is
    ''' restored to normal whenever the user returns to it.
    ''' </summary>
    Private Sub Form5_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Me.WindowState = FormWindowState.Normal
    End Sub

    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Normal
       
        ' The notice is built by appending fragments to DISCLAIM.Text, and each fragment ends with
        ' a space so the joined sentences stay separated.
        DISCLAIM.Text = "This software may not be distributed, copied or reproduced under any circumstances without the express "
        DISCLAIM.Text = DISCLAIM.Text & "permission of the author.  You may not reverse-engineer, disassemble or modify the program in any way. "
        DISCLAIM.Text = DISCLAIM.Text & "IN NO EVENT SHALL THE AUTHOR BE LIABLE TO ANY PARTY FOR DIRECT, INDIRECT, SPECIAL, INCIDENTAL, OR "
        DISCLAIM.Text = DISCLAIM.Text & "CONSEQUENTIAL DAMAGES, INCLUDING LOST PROFITS, ARISING OUT OF THE USE OF THIS SOFTWARE AND ITS DOCUMENTATION, "
        DISCLAIM.Text = DISCLAIM.Text & "EVEN IF THE AUTHOR HAS BEEN ADVISED OF THE POSSIBILITY OF SUCH DAMAGE. "
        DISCLAIM.Text = DISCLAIM.Text & "THE AUTHOR SPECIFICALLY DISCLAIMS ANY WARRANTIES, INCLUDING, BUT NOT LIMITED TO, THE IMPLIED WARRANTIES OF "
        DISCLAIM.Text = DISCLAIM.Text & "MERCHANTABILITY AND FITNESS FOR A PARTICULAR PURPOSE. THE SOFTWARE PROVIDED HEREUNDER IS ON AN 'AS IS' BASIS, "
        DISCLAIM.Text = DISCLAIM.Text & "AND THE AUTHOR HAS NO OBLIGATIONS TO PROVIDE MAINTENANCE, SUPPORT, UPDATES, ENHANCEMENTS, OR MODIFICATIONS. "

        disclaimerTitleLabel.Focus()
        Me.WindowState = FormWindowState.Normal
    End Sub


    Private Sub agreeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles agreeButton.Click
        Me.WindowState = FormWindowState.Minimized
        ' Hide only makes the form invisible and does not dispose it, so the same instance can be
        ' shown again later.
        Me.Hide()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, _
                     ByVal e As System.EventArgs)
        ' Application.Exit closes every open form and stops the application's message loops,
        ' rather than closing only this window.
        Application.Exit()
    End Sub
End Class
