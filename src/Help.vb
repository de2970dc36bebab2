''' <summary>
''' Fills the help window's two text boxes with fixed text each time the form loads.
''' </summary>
Public Class Help
    Private Sub Help_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The about text is joined from literal pieces with CrLf pairs, which the text box shows
        ' as line breaks only if it is multiline. Runs of several CrLf pairs leave blank gaps
        ' between the name, version, description and closing line.
        txtAbout.Text = "Browser:  Net Search.exe" & ControlChars.CrLf & _
                        "Browser Version: 1.0.0.0" & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                        "Net Search is a browser designed and created by Alex Marlow. Net Search browser allow you to view web content with pleasure. It is a professional web browser with lots of features, just try it." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                        "Alex Marlow"
        ' Each feature paragraph ends with two CrLf pairs, which leaves one blank line between
        ' entries. The text is fixed and does not read any settings, so it does not change when
        ' features are switched on or off.
        txtOptions.Text = "Multi Search: Net Search web browser allows you to use tab pages." & ControlChars.CrLf & ControlChars.CrLf & _
                          "Navigation: Navigation is very simple in Net Search." & ControlChars.CrLf & ControlChars.CrLf & _
                          "Favorites: The good advantage of Net Search is that it supports Favorites feature." & ControlChars.CrLf & ControlChars.CrLf & _
                          "History: Net Search browser have the ability to remember websites which have beed viewed." & ControlChars.CrLf & ControlChars.CrLf & _
                          "Parents Control: Net Search web browser also enables parents to block not appopriate websites and search results for kids." & ControlChars.CrLf & ControlChars.CrLf & _
                          "More Features: Net Search also have more build in features and tools, just try it out." & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & _
                          "Alex Marlow"
        'Help text
    End Sub
End Class
