Imports System.Diagnostics

Public Class Form1

    ' files
    ''' <summary>
    ''' These paths are joined to mainPath, so renaming a script under LB needs the matching change
    ''' here.
    ''' </summary>
    Dim ALLServer As String = "LB\startAi.cmd"
    Dim DevServer As String = "LB\startDev.cmd"
    Dim starterServer As String = "LB\aiStarter.cmd"
    Dim startInvent As String = "LB\startInvent.cmd"
    Dim StopServer As String = "LB\closeAI2U.cmd"
    Dim mainPath As String

    ''' <summary>
    ''' mainPath is the executable's folder, not the working directory, so the scripts are found
    ''' even when a shortcut sets another start folder. BaseDirectory ends in a separator, so
    ''' "C:\Apps\" &amp; "LB\startAi.cmd" gives "C:\Apps\LB\startAi.cmd".
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyClass.Load
        'Get the executable's folder
        mainPath = AppDomain.CurrentDomain.BaseDirectory
    End Sub

    ''' <summary>
    ''' Process.Start does not wait for the script. It runs on its own, and each click starts
    ''' another copy.
    ''' </summary>
    Private Sub BunifuButton1_Click(sender As Object, e As EventArgs) Handles BunifuButton1.Click
        'Try Block to catch errors
        Try
            'Starts all server [by running the startAi.cmd file as a batch script]
            Process.Start(mainPath & ALLServer)
        Catch
            ' The Catch has no filter, so any launch failure, not only a missing file, shows this
            ' same message.
            MessageBox.Show("Please run the executable in the App Inventor Folder with the main folder as LB", "Cannot Locate LB folder")
        End Try
    End Sub

    Private Sub BunifuButton2_Click(sender As Object, e As EventArgs) Handles BunifuButton2.Click
        'Try Block to catch errors
        Try
            'Starts Dev server [by running the startDev.cmd file as a batch script]
            Process.Start(mainPath & DevServer)
        Catch
            MessageBox.Show("Please run the executable in the App Inventor Folder with the main folder as LB", "Cannot Locate LB folder")
        End Try
    End Sub

    Private Sub BunifuButton3_Click(sender As Object, e As EventArgs) Handles BunifuButton3.Click
        'Try Block to catch errors
        Try
            'Starts LB_starter file [by running the aiStarter.cmd file as a batch script]
            Process.Start(mainPath & starterServer)
        Catch
            MessageBox.Show("Please run the executable in the App Inventor Folder with the main folder as LB", "Cannot Locate LB folder")
        End Try
    End Sub

    Private Sub BunifuButton4_Click(sender As Object, e As EventArgs) Handles BunifuButton4.Click
        'Try Block to catch errors
        Try
            'Stops All LB Server[by running the closeAI2U.cmd file as a batch script]
            Process.Start(mainPath & StopServer)
        Catch
            MessageBox.Show("Please run the executable in the App Inventor Folder with the main folder as LB", "Cannot Locate LB folder")
        End Try
    End Sub

    Private Sub BunifuButton5_Click(sender As Object, e As EventArgs) Handles BunifuButton5.Click
        'Try Block to catch errors
        Try
            'Starts App Invent [by running the startInvent.cmd file as a batch script]
            Process.Start(mainPath & startInvent)
        Catch
            MessageBox.Show("Please run the executable in the App Inventor Folder with the main folder as LB", "Cannot Locate LB folder")
        End Try
    End Sub


    Private Sub pcbExit_Click(sender As Object, e As EventArgs) Handles pcbExit.Click
        'Close the whole application
        Application.Exit()
        Me.Close()
    End Sub

    Private Sub pcbMinimize_Click(sender As Object, e As EventArgs) Handles pcbMinimize.Click
        'Minimize the whole application
        Me.WindowState = FormWindowState.Minimized
    End Sub


End Class
