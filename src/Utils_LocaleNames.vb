''' <summary>
''' Each language's texts ship beside the program as Locales\&lt;Language&gt;.txt, one "Name = text"
''' line each: Name is a control or menu item of Form1, and "Name.ToolTip" sets that control's
''' tooltip. The Language menu's own items are not listed, so they keep their names.
''' </summary>
Module Utils_LocaleNames
    Friend Language As String = "English"

    Friend Sub SetLocales()
        Dim FileName As String = PlatformAdjustedFileName(Application.StartupPath & "\Locales\" & Language & ".txt", "")
        If Not FileExists(FileName) Then Exit Sub
        For Each l As String In IO.File.ReadAllLines(FileName)
            Dim Name As String = ExtractParamName(l)
            Dim IsToolTip As Boolean = Name.EndsWith(".ToolTip")
            If IsToolTip Then Name = Name.Substring(0, Name.Length - ".ToolTip".Length)
            For Each c As Control In Form1.Controls.Find(Name, True)
                If IsToolTip Then Form1.ToolTip1.SetToolTip(c, l) Else c.Text = l
            Next
            For Each Strip As ToolStrip In New ToolStrip() {Form1.MenuStrip1, Form1.ToolStrip1}
                For Each Item As ToolStripItem In Strip.Items.Find(Name, False)
                    Item.Text = l
                Next
            Next
            For Each Menu As ToolStripMenuItem In Form1.MenuStrip1.Items
                For Each Item As ToolStripItem In Menu.DropDownItems.Find(Name, True)
                    Item.Text = l
                Next
            Next
        Next
    End Sub
End Module
