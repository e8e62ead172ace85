Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports GTASA_PCG
Imports Xunit

''' <summary>The program's window as a user drives it: fields filled, buttons clicked, dialogs read and closed.</summary>
Public Class MainTests
    Implements IDisposable

    ''' <summary>
    ''' The form is built once per test, since xUnit creates a new instance of the class for each
    ''' Fact, so no state leaks between tests.
    ''' </summary>
    ReadOnly Window As New Main
    ''' <summary>
    ''' Each test gets its own empty folder under the temp path, with a random name, so the scripts
    ''' written by different tests cannot collide.
    ''' </summary>
    ReadOnly Folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName

    Public Sub New()
        ' The window writes its script to the current directory, and Script reads the file back
        ' from Folder, so the two must be the same.
        Environment.CurrentDirectory = Folder
        Window.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Window.Dispose()
        ' The delete is recursive and comes after the window is disposed, so no control is still
        ' using the folder when it is removed.
        Directory.Delete(Folder, True)
    End Sub

    Private Function Field(ByVal Name As String) As Control
        ' The search goes through nested containers. If no control has that name, the (0) throws
        ' IndexOutOfRangeException and the test fails.
        Return Window.Controls.Find(Name, True)(0)
    End Function

    Private Sub Click(ByVal Name As String)
        ' This works for ButtonX because it inherits Button.
        CType(Field(Name), Button).PerformClick()
    End Sub

    Private Function Script(ByVal Name As String) As String
        ' Each byte becomes two hex digits, and the pairs are joined by hyphens; for example,
        ' bytes A4 and 03 give "A4-03". The expected strings use this form.
        Return BitConverter.ToString(File.ReadAllBytes(Path.Combine(Folder, Name)))
    End Function

    ''' <summary>Clicks the button and returns the dialog it shows, as "caption: text", after closing it.</summary>
    Private Function Dialog(ByVal Name As String) As String
        Dim Shown As String = Nothing
        ' The dialog is modal, so Click does not return until it is closed. The timer ticks on the
        ' UI thread inside the dialog's message loop, every 100 ms, and closes every open form
        ' other than Window. If no dialog appears, Shown stays Nothing.
        Using Timer As New Windows.Forms.Timer With {.Interval = 100}
            AddHandler Timer.Tick, Sub()
                                       ' The snapshot is taken with ToArray because closing a form
                                       ' changes Application.OpenForms during the loop.
                                       For Each Box As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                           If Box IsNot Window Then
                                               ' Mono's message box keeps its text in this field.
                                               Shown = Box.Text & ": " & CStr(Box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Box))
                                               Box.Close()
                                           End If
                                       Next
                                   End Sub
            Timer.Start()
            Click(Name)
        End Using
        Return Shown
    End Function

    <Fact>
    Public Sub StartOpensTheWindowWithTheModels()
        Assert.Equal(GetType(Main), GetType(Main).Assembly.EntryPoint.DeclaringType)
        Assert.True(Window.Visible)
        Assert.Equal("SA - Parked Car Generator", Window.Text)
        Dim Models As ComboBox = Field("ModelID")
        ' The item list of ModelID is fixed, so both its count and its order are checked.
        Assert.Equal(206, Models.Items.Count)
        Assert.Equal("Bike//509", Models.Items(1))
    End Sub

    <Fact>
    Public Sub AboutShowsTheAuthors()
        Assert.StartsWith("About: Feito por: Autor Um & Autor Dois", Dialog("ButtonX1"))
    End Sub

    <Fact>
    Public Sub GerarScriptWritesTheFilledForm()
        Field("posx").Text = "2494.5"
        Field("posy").Text = "-1666.25"
        Field("posz").Text = "13.5"
        Field("angle").Text = "90"
        CType(Field("ModelID"), ComboBox).SelectedItem = "Fire Truck//(with ladder)//544"
        Field("colour1").Text = "6"
        Field("colour2").Text = "1"
        CType(Field("fspawn"), DevComponents.DotNetBar.Controls.SwitchButton).Value = True
        CType(Field("alarm"), DevComponents.DotNetBar.Controls.SwitchButton).Value = True
        Field("ScriptName").Text = "FireTruck"
        Click("GeraScrpt")
        ' The file name is the ScriptName text with ".cs" added. An empty name gives NoName.cs, as
        ' in the next test.
        Assert.Equal("A4-03-09-46-69-72-65-54-72-75-00-4B-01-06-00-E8-1B-45-06-00-48-D0-C4-06-00-00-58-41-06-00-00-B4-42-" &
                     "01-20-02-00-00-04-06-04-01-04-01-04-01-04-00-04-01-04-01-03-00-00-4C-01-03-00-00-04-65-93-0A", Script("FireTruck.cs"))
        ' A model typed without "//" is the model ID itself.
        Field("ModelID").Text = "411"
        Click("GeraScrpt")
        ' 411 is &H19B, so its four little-endian bytes are 9B 01 00 00.
        Assert.Contains("-01-9B-01-00-00-", Script("FireTruck.cs"))
    End Sub

    <Fact>
    Public Sub GerarScriptGivesEmptyFieldsTheirDefaults()
        Click("GeraScrpt")
        ' An empty model field is first filled with the first model, Bike//509, and only then is
        ' the script written.
        Assert.Equal("Bike//509", Field("ModelID").Text)
        Assert.Equal("A4-03-09-4E-6F-4E-61-6D-65-00-00-4B-01-06-00-00-00-00-06-00-00-00-00-06-00-00-00-00-06-00-00-00-00-" &
                     "01-FD-01-00-00-04-00-04-00-04-00-04-00-04-00-04-01-04-01-03-00-00-4C-01-03-00-00-04-65-93-0A", Script("NoName.cs"))
    End Sub

    <Fact>
    Public Sub GerarScriptShowsTheErrorWhenTheFileCantBeWritten()
        Field("ScriptName").Text = "missing/Car"
        ' The fresh Folder has no subfolder named missing, so writing fails and the window shows
        ' its error box, which Dialog returns as "caption: text".
        Assert.Equal("Erro: Aconteceu um erro ao criar a script.", Dialog("GeraScrpt"))
    End Sub

    <Fact>
    Public Sub InserirButtonsReadTheRunningGame()
        ' GTASA finds the game by the process name gta_sa. This executable takes position, angle,
        ' model 411 and colours 6 and 1 as arguments, which are the values the Inserir buttons
        ' should read back.
        Using Game As Process = Process.Start(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "gta_sa"), "2494.5 -1666.25 13.5 90 411 6 1")
            Try
                ' This gives the process time to start before its memory is read.
                Thread.Sleep(500)
                Click("InsertCoords")
                Click("InsertColour")
                Click("InsertID")
                Assert.Equal({"2494.5", "-1666.25", "13.5", "90", "6", "1", "CURRENTCAR//411"},
                             {"posx", "posy", "posz", "angle", "colour1", "colour2", "ModelID"}.Select(Function(Name) Field(Name).Text))
                Click("GeraScrpt")
                ' The position and angle bytes equal those from GerarScriptWritesTheFilledForm,
                ' which typed the same numbers, followed by model 411.
                Assert.Contains("-4B-01-06-00-E8-1B-45-06-00-48-D0-C4-06-00-00-58-41-06-00-00-B4-42-01-9B-01-00-00-04-06-04-01-", Script("NoName.cs"))
            Finally
                ' The kill is in Finally so a failed assertion does not leave the process running.
                ' WaitForExit lets it end before Using disposes the handle.
                Game.Kill()
                Game.WaitForExit()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub InserirButtonsChangeNothingWithoutTheGame()
        Dim Names = {"posx", "posy", "posz", "angle", "colour1", "colour2", "ModelID"}
        For Each Name In Names
            Field(Name).Text = "7"
        Next
        Click("InsertCoords")
        Click("InsertColour")
        Click("InsertID")
        ' No process named gta_sa runs in this test, so all seven fields must keep the text typed
        ' above.
        Assert.All(Names, Sub(Name) Assert.Equal("7", Field(Name).Text))
    End Sub
End Class
