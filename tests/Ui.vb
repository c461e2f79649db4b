Imports AxShockwaveFlashObjects
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's windows on the test's own thread: opens them, pumps their messages so
''' that their timers run, and holds keys on the X server with xdotool.
''' </summary>
Friend Module Ui
    Public Const GameMovie As String = "http://www.transformice.com/TransformiceChargeur.swf"

    ''' <summary>Opens a main window as the program does at start; its Load opens the first tab.</summary>
    Public Function OpenMain() As Transformice
        Dim window As New Transformice
        window.Show()
        Pump(0.2)
        Return window
    End Function

    Public Function Player(window As Transformice) As AxShockwaveFlash
        Return CType(window.TabControl.SelectedTab.Controls(0), AxShockwaveFlash)
    End Function

    Public Function TabTexts(window As Transformice) As String()
        Return window.TabControl.TabPages.Cast(Of TabPage)().Select(Function(page) page.Text).ToArray()
    End Function

    ''' <summary>The open window of type T, or Nothing.</summary>
    Public Function Opened(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().FirstOrDefault()
    End Function

    Public Sub Pump(seconds As Double)
        PumpUntil(Function() False, seconds)
    End Sub

    ''' <summary>Runs the message loop until the condition holds or the time is up.</summary>
    Public Function PumpUntil(condition As Func(Of Boolean), Optional seconds As Double = 5) As Boolean
        Dim until As Date = Date.Now.AddSeconds(seconds)
        Do
            Application.DoEvents()
            If condition() Then Return True
            Thread.Sleep(10)
        Loop While Date.Now < until
        Return False
    End Function

    ''' <summary>
    ''' Holds the X key names down (xdotool's names, e.g. Control_L, t, KP_7, F11) while the
    ''' messages are pumped until the condition holds, then lets them go.
    ''' </summary>
    Public Function HoldUntil(condition As Func(Of Boolean), seconds As Double, ParamArray keys() As String) As Boolean
        Dim press = String.Join(" ", keys.Select(Function(key) "keydown " & key))
        Dim release = String.Join(" ", keys.Reverse().Select(Function(key) "keyup " & key))
        Dim holder = Process.Start(New ProcessStartInfo("xdotool", press & " sleep 30") With {.UseShellExecute = False})
        Try
            Return PumpUntil(condition, seconds)
        Finally
            holder.Kill()
            holder.WaitForExit()
            Process.Start(New ProcessStartInfo("xdotool", release) With {.UseShellExecute = False}).WaitForExit()
        End Try
    End Function

    ''' <summary>Closes every window that the test left open.</summary>
    Public Sub CloseAll()
        For Each window In Application.OpenForms.Cast(Of Form)().ToList()
            window.Close()
        Next
        Application.DoEvents()
    End Sub
End Module
