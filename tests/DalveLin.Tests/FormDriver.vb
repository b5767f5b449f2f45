Imports System.IO
Imports System.Threading

' The tests share the FTD2XX stand-in and the link's state: they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Starts the main window as the program does and lets its timers run.</summary>
Module FormDriver

    ''' <summary>A new main window (Form1's default instance), shown, with Timer1 run until it has found the product.</summary>
    Function StartForm1(Optional ByVal WaitForProduct As Boolean = True) As Form1
        Environment.SetEnvironmentVariable("FTD2XX_STUB_ABSENT", Nothing)
        Environment.SetEnvironmentVariable("FTD2XX_STUB_SENSORS", Nothing)
        Global.DalveLin.My.MyProject.Forms.Form1 = Nothing
        ftConnectStatus = 0
        avrConnectStatus = 0
        Dim Main As Form1 = Global.DalveLin.My.MyProject.Forms.Form1
        Main.Show()
        If WaitForProduct Then WaitFor(Function() Main.LabelAVRconnect.Text = "PDCI-44V")
        Return Main
    End Function

    ''' <summary>Runs the message loop until Condition holds; fails after five seconds.</summary>
    Sub WaitFor(ByVal Condition As Func(Of Boolean))
        Dim Timeout As DateTime = DateTime.Now.AddSeconds(5)
        Do Until Condition()
            If DateTime.Now > Timeout Then Throw New TimeoutException("The window did not get there in time.")
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>Runs the message loop for a while, so that timers tick.</summary>
    Sub Pump(ByVal Milliseconds As Integer)
        Dim Until As DateTime = DateTime.Now.AddMilliseconds(Milliseconds)
        Do While DateTime.Now < Until
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>What Action writes to standard error (the stand-in's log of commands).</summary>
    Function StandardErrorOf(ByVal Action As Action) As String
        Dim Log As New StringWriter
        Dim StandardError As TextWriter = Console.Error
        Console.SetError(Log)
        Try
            Action()
        Finally
            Console.SetError(StandardError)
        End Try
        Return Log.ToString()
    End Function

    ''' <summary>
    ''' Runs Action while a timer answers the modal dialogs that it opens: a file dialog gets the
    ''' path FileName in its name box and is accepted, a message box is closed. Returns how many
    ''' message boxes came up.
    ''' </summary>
    Function AnswerDialogs(ByVal Action As Action, ByVal FileName As String) As Integer
        Dim MessageBoxes As Integer = 0
        Dim Answer As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler Answer.Tick,
            Sub()
                For Each Dialog As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                    If Dialog.Modal AndAlso Dialog.GetType().Assembly Is GetType(Form).Assembly Then
                        Dim NameBox As ComboBox = NameBoxOf(Dialog)
                        If NameBox Is Nothing Then
                            MessageBoxes += 1
                            Dialog.Close()
                        Else
                            NameBox.Text = FileName
                            Dialog.AcceptButton.PerformClick()
                        End If
                    End If
                Next
            End Sub
        Answer.Start()
        Try
            Action()
        Finally
            Answer.Dispose()
        End Try
        Return MessageBoxes
    End Function

    ''' <summary>The box of a file dialog that takes a typed name, or Nothing.</summary>
    Private Function NameBoxOf(ByVal Parent As Control) As ComboBox
        For Each Child As Control In Parent.Controls
            If Child.GetType() Is GetType(ComboBox) AndAlso CType(Child, ComboBox).DropDownStyle = ComboBoxStyle.DropDown Then Return Child
            Dim Found As ComboBox = NameBoxOf(Child)
            If Found IsNot Nothing Then Return Found
        Next
        Return Nothing
    End Function

    ''' <summary>A sensors file for the stand-in: rpm and TPS reading.</summary>
    Sub SetSensors(ByVal Rpm As Integer, ByVal TpsReading As Integer)
        Dim Path As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "dalvelin-sensors.txt")
        File.WriteAllText(Path, Rpm & " " & TpsReading)
        Environment.SetEnvironmentVariable("FTD2XX_STUB_SENSORS", Path)
    End Sub

End Module
