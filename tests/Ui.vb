Imports System.Collections.Concurrent
Imports System.Threading
Imports Projector_Calibration_Pro

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program's default form instances (My.Forms) belong to the thread that made them, so every
''' test runs its steps on this one UI thread, against one stand-in projector on the SDCP port.
''' </summary>
Public Module Ui
    Private ReadOnly work As New BlockingCollection(Of Action)
    Public Projector As ProjectorStandIn.Projector = New ProjectorStandIn.Projector(53484, "VPL-GTZ280")

    Sub New()
        Dim t As New Thread(Sub()
                                For Each a As Action In work.GetConsumingEnumerable()
                                    a()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
    End Sub

    ''' <summary>Runs f on the UI thread, lets the windows handle their events, and returns f's result.</summary>
    Public Function Run(Of T)(ByVal f As Func(Of T)) As T
        Dim result As T
        Dim err As Exception = Nothing
        Dim done As New ManualResetEventSlim()
        work.Add(Sub()
                     Try
                         result = f()
                         Application.DoEvents()
                     Catch ex As Exception
                         err = ex
                     End Try
                     done.Set()
                 End Sub)
        If Not done.Wait(60000) Then Throw New TimeoutException("the UI thread is held, by a message box perhaps")
        If err IsNot Nothing Then Throw New Exception(err.Message, err)
        Return result
    End Function

    Public Sub Run(ByVal a As Action)
        Run(Function()
                a()
                Return 0
            End Function)
    End Sub

    ''' <summary>Moves a slider as the user does: the value changes and Scroll is raised.</summary>
    Public Sub Slide(ByVal bar As TrackBar, ByVal value As Integer)
        bar.Value = value
        GetType(TrackBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(bar, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Runs a on the UI thread, closing each message box it shows; gives their texts.</summary>
    Public Function Messages(ByVal a As Action) As List(Of String)
        Dim texts As New List(Of String)
        Run(Sub()
                Dim closer As New System.Windows.Forms.Timer()
                closer.Interval = 100
                AddHandler closer.Tick, Sub()
                                            For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().Name.Contains("MessageBox")).ToList()
                                                texts.Add(String.Join(" ", box.Controls.Cast(Of Control).Select(Function(c) c.Text)) & box.Text)
                                                box.Close()
                                            Next
                                        End Sub
                closer.Start()
                Try
                    a()
                Finally
                    closer.Dispose()
                End Try
            End Sub)
        Return texts
    End Function

    ''' <summary>The program's default form instances (of the UI thread).</summary>
    Friend Function Forms() As Projector_Calibration_Pro.My.MyProject.MyForms
        Return Projector_Calibration_Pro.My.MyProject.Forms
    End Function

    ''' <summary>Starts the program's main window again against a projector of another model (the
    ''' model flags of a window stay set once seen), and reads its status.</summary>
    Public Function MainFor(ByVal model As String) As Form1
        Projector.ModelName = model
        Projector_Calibration_Pro.My.MyProject.Forms.Form1 = Nothing
        Dim f As Form1 = Main()
        f.ReconnectToolStripMenuItem.PerformClick()
        Return f
    End Function

    ''' <summary>The program's main window, shown (its Load has run).</summary>
    Public Function Main() As Form1
        Dim f As Form1 = Projector_Calibration_Pro.My.MyProject.Forms.Form1
        If Not f.Visible Then f.Show()
        Return f
    End Function
End Module
