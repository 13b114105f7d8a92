Imports System.Collections.Generic
Imports System.IO
Imports System.Reflection
Imports System.Text
Imports System.Threading
Imports System.Windows.Forms
Imports PoECO1cf1f1
Imports Xunit

''' <summary>
''' FormPoECO started as Main starts it, on a UI thread of its own, with PoECO1.xml beside the
''' program; the test drives it through Run and answers its message boxes through Answer.
''' </summary>
Public NotInheritable Class PoECOApp
    Implements IDisposable

    Public Shared ReadOnly XmlPath As String = Path.Combine( _
        Path.GetDirectoryName(GetType(FormPoECO).Assembly.Location), "PoECO1.xml")
    Public Shared ReadOnly ShiftJis As Encoding = Encoding.GetEncoding("Shift_JIS")

    Public ReadOnly Form As FormPoECO
    Private ReadOnly ui As Thread

    ''' <summary>xml is the PoECO1.xml to start from, or Nothing for none.</summary>
    Public Sub New(Optional ByVal xml As String = Nothing)
        If xml Is Nothing Then
            File.Delete(XmlPath)
        Else
            File.WriteAllText(XmlPath, xml, ShiftJis)
        End If
        ' The message loop goes idle only once Main's Application.Run has shown the form, so
        ' after its Load.
        Dim idle As New ManualResetEvent(False)
        Dim onIdle As EventHandler = Sub(sender, e) idle.Set()
        AddHandler Application.Idle, onIdle
        ui = New Thread(AddressOf FormPoECO.Main)
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        Assert.True(idle.WaitOne(30000), "FormPoECO did not open")
        RemoveHandler Application.Idle, onIdle
        For Each f As Form In Application.OpenForms
            If TypeOf f Is FormPoECO Then Form = CType(f, FormPoECO)
        Next
    End Sub

    Public Sub Run(ByVal act As Action)
        Form.Invoke(act)
    End Sub

    Public Function [Get](Of T)(ByVal fn As Func(Of T)) As T
        Return CType(Form.Invoke(fn), T)
    End Function

    ''' <summary>
    ''' Runs act on the UI thread and answers each message box it shows, in turn, with the button
    ''' captioned with the next result's name (a box past them is closed); gives back each box as
    ''' "caption|text".
    ''' </summary>
    Public Function Answer(ByVal act As Action, ByVal ParamArray results() As DialogResult) As List(Of String)
        Dim said As New List(Of String)
        Dim answered As New List(Of Form)
        Dim done As New ManualResetEvent(False)
        Form.BeginInvoke(New Action(Sub()
            Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                For Each box As Form In Application.OpenForms
                    If box Is Form OrElse Not box.Visible OrElse answered.Contains(box) Then Continue For
                    answered.Add(box)
                    said.Add(box.Text & "|" & CStr(box.GetType().GetField("msgbox_text", _
                        BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                    If said.Count > results.Length Then
                        box.Close()
                    Else
                        For Each c As Control In box.Controls
                            Dim b As Button = TryCast(c, Button)
                            If b IsNot Nothing AndAlso b.Text = results(said.Count - 1).ToString() Then b.PerformClick()
                        Next
                    End If
                    Exit For
                Next
            End Sub
            timer.Start()
            Try
                act()
            Finally
                timer.Dispose()
                done.Set()
            End Try
        End Sub))
        Assert.True(done.WaitOne(30000), "the message box was not answered")
        Return said
    End Function

    ''' <summary>PoECO1.xml as it stands beside the program.</summary>
    Public Shared Function SavedXml() As String
        Return File.ReadAllText(XmlPath, ShiftJis)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not Form.IsDisposed Then Form.BeginInvoke(New Action(AddressOf Form.Close))
        Assert.True(ui.Join(30000), "FormPoECO did not close")
    End Sub
End Class
