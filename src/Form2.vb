''' <summary>
''' Serves as a main menu in which each menu item and its matching button call the same helper, so
''' every action has two entry points. About and instructions share one display area: each hides the
''' picture, relabels the header and shows one of two text boxes while hiding the other. Forest data
''' is opened by handing a database file to the shell. Loading hides Form1, logging off swaps back
''' to it, and every exit path ends the whole application.
''' </summary>
Public Class Form2

    ''' <summary>
    ''' Reloads the about text from the embedded resource on every call, overwriting anything typed
    ''' into the box since.
    ''' </summary>
    Private Sub dspabout()
        pic.Hide()
        Label1.Text = "ABOUT TROFIDA"
        txtdisplay1.Hide()
        txtdisplay.Visible = True
        txtdisplay.Enabled = True
        txtdisplay.BackColor = Color.Honeydew

        txtdisplay.Text = My.Resources.about
    End Sub
    ''' <summary>
    ''' Sets no text, so the instructions box shows whatever content it already holds.
    ''' </summary>
    Private Sub dspinstructions()
        pic.Hide()
        txtdisplay.Visible = False
        txtdisplay1.Show()
        Label1.Text = "INSTRUCTIONS"
        txtdisplay1.Enabled = True
        txtdisplay1.BackColor = Color.Honeydew
    End Sub

    Private Sub starttrofida()
        Try
            ' Passing a document path makes the shell open it with its associated program; a
            ' missing file or missing association raises Win32Exception, while other exception
            ' types are not caught here.
            Diagnostics.Process.Start("C:\Program Files\Microsoft\Trofida 2009\Template.mdb")
        Catch ex As ComponentModel.Win32Exception
            MessageBox.Show("The forest database could not be opened: " & ex.Message, "FOREST DATA")
        End Try

    End Sub
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click

        starttrofida()

    End Sub

    ''' <summary>
    ''' Ends the whole application rather than just this form, because Form1 was only hidden.
    ''' </summary>
    Private Sub Form2_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        Application.Exit()

    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Form1.Hide()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click

        Application.Exit()

    End Sub

    Private Sub AboutTROFIDAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutTROFIDAToolStripMenuItem.Click

        dspabout()

    End Sub

    ''' <summary>
    ''' The form is hidden, not closed, so its Load handler does not run again when it is next
    ''' shown.
    ''' </summary>
    Private Sub LogOffToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogOffToolStripMenuItem.Click
        Me.Hide()
        Form1.Show()
    End Sub

    Private Sub InstructionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InstructionsToolStripMenuItem.Click
        dspinstructions()

    End Sub

    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click
        Application.Exit()
    End Sub

    Private Sub btninstructions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btninstructions.Click
        dspinstructions()
    End Sub

    Private Sub btnabout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnabout.Click
        dspabout()
    End Sub

    Private Sub btnforestdata_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnforestdata.Click
        starttrofida()
    End Sub

    Private Sub pic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic.Click

    End Sub

    Private Sub txtdisplay1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdisplay1.TextChanged

    End Sub
End Class
