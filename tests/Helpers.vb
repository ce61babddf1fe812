Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the real form: opens it as the start does, pumps its messages, and answers the modal
''' dialogs and message boxes that it opens.
''' </summary>
Module Helpers
    ''' <summary>
    ''' The folder named C:\ in the working directory stands in for drive C:, which the
    ''' designer's watcher path needs.
    ''' </summary>
    Function OpenStools() As Stools
        IO.Directory.CreateDirectory("C:\")
        Dim form As New Stools
        form.Show()
        Pump(2)
        Return form
    End Function

    ''' <summary>
    ''' Opens Stools on the page of "Arquivo Cópia" whose tab is named (GDT or SU): a hidden
    ''' button does nothing on PerformClick.
    ''' </summary>
    Function OpenArquivoCopia(ByVal tab As String) As Stools
        Dim form = OpenStools()
        form.TabTools.SelectedTab = form.TabPage3
        form.TabAC.SelectedTab = form.TabAC.TabPages(tab)
        Pump(0.5)
        Return form
    End Function

    ''' <summary>
    ''' Pumps messages for up to the given seconds, or until the condition holds.
    ''' </summary>
    Function Pump(ByVal seconds As Double, Optional ByVal until As Func(Of Boolean) = Nothing) As Boolean
        Dim deadline = Date.Now.AddSeconds(seconds)
        Do While Date.Now < deadline
            Application.DoEvents()
            If until IsNot Nothing AndAlso until() Then Return True
            Threading.Thread.Sleep(10)
        Loop
        Return False
    End Function

    ''' <summary>
    ''' Starts a timer that hands every modal window opened meanwhile (dialogs and message boxes)
    ''' to answer, once each; the texts of the message boxes are added to messages.
    ''' </summary>
    Function AnswerDialogs(ByVal answer As Action(Of Form), Optional ByVal messages As List(Of String) = Nothing) As Timer
        Dim answered As New List(Of Form)
        Dim timer As New Timer With {.Interval = 300}
        AddHandler timer.Tick, Sub()
                                   For Each window As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If window.Modal AndAlso window.Visible AndAlso Not answered.Contains(window) Then
                                           answered.Add(window)
                                           Dim text = window.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                           If text IsNot Nothing AndAlso messages IsNot Nothing Then messages.Add(text.GetValue(window))
                                           answer(window)
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Return timer
    End Function

    ''' <summary>
    ''' Clicks the button of the window whose text, without its ampersand, is the one given.
    ''' </summary>
    Sub ClickButton(ByVal window As Control, ByVal text As String)
        For Each child As Control In window.Controls
            If TypeOf child Is Button AndAlso child.Text.Replace("&", "") = text Then
                CType(child, Button).PerformClick()
                Return
            End If
            ClickButton(child, text)
        Next
    End Sub
End Module
