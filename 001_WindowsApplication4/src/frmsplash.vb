''' <summary>
''' Splash form that shows the program's name, version and unregistered status, and lets the user
''' continue or quit. A shared default instance builds a new form whenever the previous one is
''' missing or disposed. Continuing fills the progress bar and then closes the form, while quitting
''' ends the whole application. Two link labels open web pages in the default browser and show an
''' error message if that fails.
''' </summary>
Public Class frmsplash
    Private Shared m_vb6FormDefInstance As frmsplash
    Private Shared m_InitializingDefInstance As Boolean

    Public Shared Property DefInstance() As frmsplash
        Get
            ' Closing a form disposes it, so a new one is built here, and callers never get back a
            ' disposed form.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New frmsplash()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal value As frmsplash)
            m_vb6FormDefInstance = value
        End Set
    End Property

    Private Sub frmsplash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        lbcopyright.Text = program_name & "V " & reg_version & " - " & "Unregistered" & " " & "Copyright Contoso Tools"
        lbpurchase.Text = "Please purchase a registered copy of " & program_name & ". Visit the Contoso Tools website for details :-"
        ' Shows the last-modified date of the running assembly's file, in the current culture's
        ' short date format.
        Lab_date.Text = FileDateTime(System.Reflection.Assembly.GetExecutingAssembly().Location).ToShortDateString()

    End Sub

    Private Sub progress()

        Timer1.Start()
        ProgressBar1.Value = 1
        ProgressBar1.Step = 1
        ' The steps all run at once inside this loop, not once per timer tick; with an Interval of
        ' 100, i runs 0, 100, ..., 500, giving six steps.
        For i = 0 To 599 Step Timer1.Interval
            ProgressBar1.PerformStep()
        Next
        Timer1.Stop()
        Me.Close()
    End Sub

    ''' <summary>
    ''' End stops the entire application at once, not just this form.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        End
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        progress()

    End Sub

    Public Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' If no browser can be started, the error message gives the address so the user can visit
        ' it by hand.
        Try
            System.Diagnostics.Process.Start("https://www.contoso.example/")
        Catch ex As Exception
            errordisplay("Couldn't open default web browser, directly open your web browser and visit https://www.contoso.example/ ")
        End Try
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Try
            System.Diagnostics.Process.Start("https://www.contoso.example/purpage.aspx")
        Catch ex As Exception
            errordisplay("Couldn't open default web browser, directly open your web browser and visit https://www.contoso.example/purpage.aspx ")
        End Try
    End Sub

    Private Sub lbcopyright_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbcopyright.Click

    End Sub
End Class
