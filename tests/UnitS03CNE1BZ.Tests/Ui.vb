Imports System.Reflection

''' <summary>
''' Drives the program from inside a test as a user would: answers, in order, each dialog and
''' message box that the program opens, pumps its timers, and reaches its Friend modules by name.
''' </summary>
Friend Module Ui

    Private ReadOnly Program As Assembly = GetType(frmMain).Assembly

    ''' <summary>The texts of the message boxes that the last Answer closed, in order.</summary>
    Public ReadOnly Boxes As New List(Of String)

    Sub New()
        ' The driver stand-in has a device at IDs 0 to 13; 14 and 15 have none.
        Environment.SetEnvironmentVariable("TUSBCNE1_IDS", "0,1,2,3,4,5,6,7,8,9,10,11,12,13")
    End Sub

    ''' <summary>
    ''' Runs body while each modal window that opens is handed to the next of acts. A window with
    ''' no act left is closed with Cancel, so that no test waits for a person, and fails the test.
    ''' </summary>
    Sub Answer(ByVal body As Action, ByVal ParamArray acts() As Action(Of Form))
        Dim todo As New Queue(Of Action(Of Form))(acts)
        Dim handled As New HashSet(Of Form)
        Dim stray As String = Nothing
        Boxes.Clear()
        Using t As New Timer With {.Interval = 50}
            AddHandler t.Tick,
                Sub()
                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                        If f.Modal AndAlso f.Visible AndAlso handled.Add(f) Then
                            If todo.Count = 0 Then
                                stray = f.Text & " " & TextOf(f)
                                f.BeginInvoke(Sub() f.DialogResult = DialogResult.Cancel)
                            Else
                                f.BeginInvoke(todo.Dequeue(), f)
                            End If
                        End If
                    Next
                End Sub
            t.Start()
            body()
        End Using
        Assert.Null(stray)
        Assert.Empty(todo)
    End Sub

    ''' <summary>Closes a message box with result and keeps its text in Boxes.</summary>
    Function Box(ByVal result As DialogResult) As Action(Of Form)
        Return Sub(f)
                   Boxes.Add(TextOf(f))
                   f.DialogResult = result
               End Sub
    End Function

    ' Mono's message box draws its text itself and keeps it in this field.
    Private Function TextOf(ByVal f As Form) As String
        Dim field = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        Return If(field Is Nothing, "", CStr(field.GetValue(f)))
    End Function

    Sub Click(ByVal parent As Control, ByVal name As String)
        CType(parent.Controls.Find(name, True)(0), Button).PerformClick()
    End Sub

    ''' <summary>Chooses id in dlgSetID and clicks OK.</summary>
    Function ChooseID(ByVal id As Integer) As Action(Of Form)
        Return Sub(f)
                   CType(f.Controls.Find("cmbDevID", True)(0), ComboBox).SelectedIndex = id
                   Click(f, "OK_Button")
               End Sub
    End Function

    ''' <summary>Starts frmMain as the program does, with id chosen in dlgSetID.</summary>
    Function Start(ByVal id As Integer) As frmMain
        Dim main As New frmMain
        Answer(Sub() main.Show(), ChooseID(id))
        Return main
    End Function

    ''' <summary>Closes frmMain, answering Yes to its question.</summary>
    Sub Quit(ByVal main As frmMain)
        Answer(Sub() main.Close(), Box(DialogResult.Yes))
        Assert.True(main.IsDisposed)
    End Sub

    Function Panel(ByVal main As frmMain, ByVal ch As Integer) As CounterControl
        Return CType(main.Controls.Find("CounterControl" & ch, True)(0), CounterControl)
    End Function

    Sub Pump(ByVal ms As Integer)
        PumpUntil(Function() False, ms)
    End Sub

    ''' <summary>Lets the program's timers run until done is true or ms have passed.</summary>
    Function PumpUntil(ByVal done As Func(Of Boolean), ByVal ms As Integer) As Boolean
        Dim sw = Stopwatch.StartNew()
        Do Until done()
            If sw.ElapsedMilliseconds > ms Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return True
    End Function

    ''' <summary>Whether the control named name in cc shows.</summary>
    Function Shown(ByVal cc As Control, ByVal name As String) As Boolean
        Return cc.Controls.Find(name, True)(0).Visible
    End Function

    Function Count(ByVal cc As CounterControl) As Integer
        Return CInt(cc.lblROutV.Text)
    End Function

    ''' <summary>Calls a member of the program's module mdlCounterCtrl; ByRef results land in args.</summary>
    Function Mdl(ByVal name As String, ByVal ParamArray args() As Object) As Object
        Return Program.GetType("UnitS03CNE1BZ.mdlCounterCtrl").GetMethod(name).Invoke(Nothing, args)
    End Function

    ''' <summary>Calls the driver through the program's declarations in TUSBCNE1.</summary>
    Function Driver(ByVal name As String, ByVal ParamArray args() As Object) As Object
        Return Program.GetType("UnitS03CNE1BZ.TUSBCNE1").GetMethod("Tusbs03cne1_" & name).Invoke(Nothing, args)
    End Function

    Property DevID As Short
        Get
            Return CShort(Program.GetType("UnitS03CNE1BZ.mdlCounterCtrl").GetField("gDevID").GetValue(Nothing))
        End Get
        Set(ByVal value As Short)
            Program.GetType("UnitS03CNE1BZ.mdlCounterCtrl").GetField("gDevID").SetValue(Nothing, value)
        End Set
    End Property

    ''' <summary>The direction that the device reports for channel index ch (1 forward, 0 reverse).</summary>
    Function Direction(ByVal id As Short, ByVal ch As Byte) As Byte
        Dim args() As Object = {id, ch, 0, CByte(0)}
        Assert.Equal(0S, Driver("ReadCountCh", args))
        Return CByte(args(3))
    End Function

    ''' <summary>Removes what earlier runs saved in the registry for device ID id.</summary>
    Sub ClearRegistry(ByVal id As Integer)
        Try
            DeleteSetting("UnitCNE1BZ_ID" & id)
        Catch ex As ArgumentException
        End Try
    End Sub

    ''' <summary>A channel's settings as the program reads them from the registry for device ID id.</summary>
    Function Saved(ByVal id As Short, ByVal ch As Byte) As MEASSET
        Dim s As New MEASSET With {.inPolaflg = New Byte(2) {}, .outset = New OUTSET(1) {}}
        Dim args() As Object = {ch, s}
        DevID = id
        Mdl("ReadCHSetting", args)
        Return CType(args(1), MEASSET)
    End Function

End Module
