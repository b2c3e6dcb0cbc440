''' <summary>
''' Gives the form a toolbar with one image button for each of seven resource bitmaps, in array
''' order, then adds that toolbar to the form's controls.
''' </summary>
Public Class MainForm
    Inherits Form

    Friend WithEvents ToolStrip1 As New ToolStrip

    Public Sub New()
        Text = "Toolbar"
        For Each image As Bitmap In {My.Resources.computer_icon, My.Resources.folder_green_icon, My.Resources.pb1400_icon,
                                     My.Resources.Gost, My.Resources.Kids, My.Resources.landscape, My.Resources.Sun}
            ToolStrip1.Items.Add(image)
        Next
        Controls.Add(ToolStrip1)
    End Sub
End Class
