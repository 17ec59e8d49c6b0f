''' <summary>
''' Switches the installed EV3 programming software between developer mode on and off by overwriting
''' its ini file with one of two embedded resource texts. On load it looks for the program's
''' executable in the known folders, stores the ini path beside it in EV3_ini_Path, and ticks the
''' matching edition radio button. The radio handlers re-resolve that shared path for the chosen
''' edition. The two button handlers then write to it. If no install is found, the process ends
''' before any button can be used.
''' </summary>
Public Class Form1
Dim EV3_ini_Path As String


    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The first match wins: the Education edition is tried before the Home edition, and
        ' Program Files (x86) before Program Files. The executable's presence decides the match,
        ' but it is the ini beside it that gets written. Setting Checked below raises the radio
        ' CheckedChanged handlers, which resolve the same path again.
        If System.IO.File.Exists("C:\Program Files (x86)\LEGO Software\LEGO MINDSTORMS Edu EV3\MindstormsEV3.exe") Then
            EV3_ini_Path = "C:\Program Files (x86)\LEGO Software\LEGO MINDSTORMS Edu EV3\MindstormsEV3.ini"
            EDU_RD.Checked = True
            RTL_RD.Checked = False
            ToolStripStatusLabel2.Text = "Environment Detect：EV3 Education x64"
        ElseIf System.IO.File.Exists("C:\Program Files\LEGO Software\LEGO MINDSTORMS Edu EV3\MindstormsEV3.exe") Then
            EV3_ini_Path = "C:\Program Files\LEGO Software\LEGO MINDSTORMS Edu EV3\MindstormsEV3.ini"
            EDU_RD.Checked = True
            RTL_RD.Checked = False
            ToolStripStatusLabel2.Text = "Environment Detect：EV3 Education x86"
        ElseIf System.IO.File.Exists("C:\Program Files (x86)\LEGO Software\LEGO MINDSTORMS EV3 Home Edition\MindstormsEV3.exe") Then
            EV3_ini_Path = "C:\Program Files (x86)\LEGO Software\LEGO MINDSTORMS EV3 Home Edition\MindstormsEV3.ini"
            EDU_RD.Checked = False
            RTL_RD.Checked = True
            ToolStripStatusLabel2.Text = "Environment Detect：EV3 Home x64"
        ElseIf System.IO.File.Exists("C:\Program Files\LEGO Software\LEGO MINDSTORMS EV3 Home Edition\MindstormsEV3.exe") Then
            EV3_ini_Path = "C:\Program Files\LEGO Software\LEGO MINDSTORMS EV3 Home Edition\MindstormsEV3.ini"
            EDU_RD.Checked = False
            RTL_RD.Checked = True
            ToolStripStatusLabel2.Text = "Environment Detect：EV3 Home x86"
        Else
            ' `End` terminates the process, so EV3_ini_Path is never left unset while the buttons
            ' are reachable.
            MessageBox.Show("EV3 software detect fail!!Please confirm if it is installed under Program Files or Program Files(x86).", "EV3 Developer", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End
        End If

    End Sub

    Private Sub ON_BTN_Click(sender As Object, e As EventArgs) Handles ON_BTN.Click


        ' WriteAllText replaces the ini's entire contents with the resource text rather than
        ' editing one setting, and creates the file if it is absent.
        System.IO.File.WriteAllText(EV3_ini_Path, My.Resources._True)
        MessageBox.Show("Developer mode Enable !", "EV3 Developer", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
    End Sub

    Private Sub OFF_BTN_Click(sender As Object, e As EventArgs) Handles OFF_BTN.Click

        System.IO.File.WriteAllText(EV3_ini_Path, My.Resources._False)
        MessageBox.Show("Developer mode Disable !", "EV3 Developer", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
    End Sub

    ''' <summary>
    ''' This runs on both checking and unchecking. If neither executable exists, EV3_ini_Path keeps
    ''' its previous value, possibly the other edition's ini.
    ''' </summary>
    Private Sub EDU_RD_CheckedChanged(sender As Object, e As EventArgs) Handles EDU_RD.CheckedChanged
        If System.IO.File.Exists("C:\Program Files (x86)\LEGO Software\LEGO MINDSTORMS Edu EV3\MindstormsEV3.exe") Then
            EV3_ini_Path = "C:\Program Files (x86)\LEGO Software\LEGO MINDSTORMS Edu EV3\MindstormsEV3.ini"
        ElseIf System.IO.File.Exists("C:\Program Files\LEGO Software\LEGO MINDSTORMS Edu EV3\MindstormsEV3.exe") Then
            EV3_ini_Path = "C:\Program Files\LEGO Software\LEGO MINDSTORMS Edu EV3\MindstormsEV3.ini"
        End If

    End Sub

    ''' <summary>
    ''' This mirrors the Education handler for the Home Edition folders, with the same
    ''' keep-previous-path fallback.
    ''' </summary>
    Private Sub RTL_RD_CheckedChanged(sender As Object, e As EventArgs) Handles RTL_RD.CheckedChanged
        If System.IO.File.Exists("C:\Program Files (x86)\LEGO Software\LEGO MINDSTORMS EV3 Home Edition\MindstormsEV3.exe") Then
            EV3_ini_Path = "C:\Program Files (x86)\LEGO Software\LEGO MINDSTORMS EV3 Home Edition\MindstormsEV3.ini"
        ElseIf System.IO.File.Exists("C:\Program Files\LEGO Software\LEGO MINDSTORMS EV3 Home Edition\MindstormsEV3.exe") Then
            EV3_ini_Path = "C:\Program Files\LEGO Software\LEGO MINDSTORMS EV3 Home Edition\MindstormsEV3.ini"
        End If

    End Sub
End Class
