''' <summary>
''' The About box that Menu_About opens: the program's title and version, one line on what it
''' does, and a button that closes it.
''' </summary>
Public Class Form_About
    Inherits Form

    Friend Label_Title As New Label With {.AutoSize = True, .Location = New Point(20, 20), .Font = New Font("Verdana", 12, FontStyle.Bold)}
    Friend Label_Description As New Label With {.Location = New Point(20, 55), .Size = New Size(300, 35),
        .Text = "Reads a NeuroSky MindWave EEG headset and writes each reading to the slots of the Pribevel system."}
    Friend Button_OK As New Button With {.Text = "OK", .DialogResult = DialogResult.OK, .Location = New Point(133, 100)}

    Public Sub New()
        Label_Title.Text = AppTitleAndVersion("")
        Controls.AddRange(New Control() {Label_Title, Label_Description, Button_OK})
        AcceptButton = Button_OK
        Text = "About"
        FormBorderStyle = FormBorderStyle.FixedDialog
        MaximizeBox = False
        MinimizeBox = False
        ShowInTaskbar = False
        StartPosition = FormStartPosition.CenterParent
        ClientSize = New Size(340, 140)
    End Sub
End Class
