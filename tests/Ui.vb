Imports System.Globalization
Imports System.Reflection
Imports System.Threading

''' <summary>
''' Runs a test on a new STA thread: the forms' default instances (My.Forms) belong to one thread,
''' so each test gets the fresh windows that a new start of the program has. A MessageBox that the
''' test reaches is closed at once and its text kept in Messages.
''' </summary>
Module Ui
    Public Messages As New List(Of String)
    Public ReadOnly Stubs As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs"))
    Public ReadOnly Property Forms As Global.Hydrau.My.MyProject.MyForms
        Get
            Return Global.Hydrau.My.MyProject.Forms
        End Get
    End Property

    Public Sub Run(body As Action)
        Dim failure As Exception = Nothing
        Dim shown As List(Of String) = Nothing
        Dim worker As New Thread(
            Sub()
                Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
                Messages = New List(Of String)
                Dim closer As New System.Windows.Forms.Timer With {.Interval = 50}
                AddHandler closer.Tick, AddressOf CloseMessageBoxes
                closer.Start()
                Try
                    body()
                Catch ex As Exception
                    failure = ex
                Finally
                    closer.Stop()
                    shown = Messages
                    For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        open.Dispose()
                    Next
                End Try
            End Sub)
        worker.SetApartmentState(ApartmentState.STA)
        worker.Start()
        worker.Join()
        If failure IsNot Nothing Then Throw New Exception(failure.Message & " (messages shown: " & String.Join(" | ", shown) & ")", failure)
    End Sub

    Private Sub CloseMessageBoxes(sender As Object, e As EventArgs)
        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If open.GetType().Name = "MessageBoxForm" AndAlso open.Visible Then
                Dim text = open.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Messages.Add(CStr(text.GetValue(open)))
                open.Close()
            End If
        Next
    End Sub

    ''' <summary>
    ''' The number format of a French system, with its decimal comma, for the rest of the test.
    ''' </summary>
    Public Sub DecimalComma()
        Thread.CurrentThread.CurrentCulture = New CultureInfo("fr-FR")
    End Sub

    Public Sub Near(expected As Double, box As TextBox)
        Assert.InRange(Double.Parse(box.Text), expected - Math.Abs(expected) * 0.000001, expected + Math.Abs(expected) * 0.000001)
    End Sub
End Module
