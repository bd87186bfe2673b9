Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports System.Threading

''' <summary>One registration server stand-in for all tests, on a free loopback port, with a database of its own.</summary>
Public Class ServerFixture
    Implements IDisposable

    Private ReadOnly server As Process
    Public ReadOnly Connection As String

    Public Sub New()
        Dim paths = GetType(ServerFixture).Assembly.GetCustomAttributes(Of AssemblyMetadataAttribute)().ToDictionary(Function(a) a.Key, Function(a) a.Value)
        Dim database = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".db")
        server = Process.Start(New ProcessStartInfo("dotnet", $"""{paths("Server")}"" 0 ""{database}"" ""{paths("Schema")}""") With {
            .UseShellExecute = False, .RedirectStandardOutput = True})
        Connection = $"Data Source=127.0.0.1,{server.StandardOutput.ReadLine()};Initial Catalog=rayregdata;User ID=test;Password=test"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Kill()
    End Sub
End Class

<CollectionDefinition("Program")>
Public Class ProgramCollection
    Implements ICollectionFixture(Of ServerFixture)
End Class

Public Module Harness

    ''' <summary>Runs SQL on the server, as any client of it would, and gives back what it returns.</summary>
    Public Function Query(connection As String, text As String, ParamArray values As Object()) As DataTable
        Using command As New SqlCommand(text, New SqlConnection(connection))
            For i = 0 To values.Length - 1
                command.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Dim table As New DataTable
            Call New SqlDataAdapter(command).Fill(table)
            Return table
        End Using
    End Function

    ''' <summary>Starts the program as RenbeTro.exe does, its setting pointed at the server, and gives back its window once shown.</summary>
    Public Function StartProgram(connection As String) As Form1
        Global.RenbeTro.My.MySettings.Default("rayregdataConnectionString") = connection
        Dim start As New ProgramStart()
        Dim program As New Thread(Sub() start.Run({})) With {.IsBackground = True}
        program.SetApartmentState(ApartmentState.STA)
        program.Start()
        Assert.True(start.Shown.Wait(TimeSpan.FromSeconds(60)))
        Return start.Window
    End Function

    ' The program's own start, which tells when its window has loaded and is shown.
    Private Class ProgramStart
        Inherits Global.RenbeTro.My.MyApplication

        Public ReadOnly Shown As New ManualResetEventSlim
        Public Window As Form1

        Protected Overrides Sub OnCreateMainForm()
            MyBase.OnCreateMainForm()
            Window = CType(MainForm, Form1)
            AddHandler Window.Shown, Sub() Shown.Set()
        End Sub
    End Class

    ''' <summary>Runs the action on the window's own thread.</summary>
    Public Function OnForm(Of T)(form As Form, action As Func(Of T)) As T
        Return CType(form.Invoke(action), T)
    End Function

    ''' <summary>Waits for the message box that the program shows, closes it and gives back its text.</summary>
    Public Function AnswerMessageBox(form As Form) As String
        Dim box = WaitFor(Function() OnForm(form, Function() Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")))
        Dim text = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)
        form.Invoke(Sub() box.Close())
        Return CStr(text)
    End Function

    Public Function WaitFor(Of T As Class)(find As Func(Of T)) As T
        Dim deadline = DateTime.Now.AddSeconds(60)
        Do
            Dim found As T = Nothing
            Try
                found = find()
            Catch ex As InvalidOperationException
            End Try
            If found IsNot Nothing Then Return found
            If DateTime.Now > deadline Then Throw New TimeoutException()
            Thread.Sleep(100)
        Loop
    End Function
End Module

''' <summary>A test of the program: it starts from no registrations on the shared server stand-in.</summary>
Public MustInherit Class ProgramTest
    Protected ReadOnly server As ServerFixture

    Protected Sub New(server As ServerFixture)
        Me.server = server
        Query(server.Connection, "DELETE FROM RegData2018")
    End Sub
End Class

Public Module Registrations

    ''' <summary>Runs the test on the program's window, started as by StartProgram, and closes the window after.</summary>
    Public Sub WithProgram(connection As String, test As Action(Of Form1))
        Dim form = StartProgram(connection)
        Try
            test(form)
        Finally
            form.Invoke(Sub() form.Close())
        End Try
    End Sub

    ''' <summary>A free registration as the program saves one, stored on the server beforehand.</summary>
    Public Sub StoreFreeRegistration(connection As String, systemCode As String, product As String)
        Query(connection, "INSERT INTO RegData2018 (RegSysID, RegRegDate, RegEmail, RegSoftName, RegSoftType, RegBusinessName, " &
              "RegBusinessAddress, RegCountry, RegPhone, RegMobile, RegWebSite, RegOnlineExpDate, RegOfflineExpCount, RegPermission) " &
              "VALUES (@p0, @p1, 'owner@shop.example', @p2, 'Professional', 'Corner Shop', '1 High Street', 'Ireland', '01 234', " &
              "'087 123', 'shop.example', @p3, 400, 'Free')", systemCode, Today, product, Today.AddDays(100))
    End Sub

    ''' <summary>The system code the program builds for this PC and the product.</summary>
    Public Function SystemCodeOf(connection As String, product As String) As String
        Dim code As String = Nothing
        WithProgram(connection, Sub(form) code = OnForm(form, Function()
                                                                  form.SoftNameCmb.Text = product
                                                                  Return form.SystemCode.Text
                                                              End Function))
        Return code
    End Function
End Module

Public Module HelperProcess

    ''' <summary>The folder of RenbeTro.exe, where the helper runs the program.</summary>
    Public ReadOnly Folder As String = IO.Path.GetDirectoryName(GetType(Form1).Assembly.Location)

    ''' <summary>Runs the helper (Helper.vb) to its end and gives back what it printed. Its exit code is Mono's: its Windows Forms
    ''' finalizers may fail as the process ends.</summary>
    Public Function RunHelper(ParamArray args As String()) As String
        Dim helper = Process.Start(New ProcessStartInfo("mono", String.Join(" ", From arg In {IO.Path.Combine(Folder, "RenbeTro.Tests.exe")}.Concat(args) Select """" & arg & """")) With {
            .UseShellExecute = False, .RedirectStandardOutput = True})
        Dim output = helper.StandardOutput.ReadToEnd()
        Assert.True(helper.WaitForExit(30000))
        Return output
    End Function
End Module
