Imports System.ComponentModel
Imports System.Reflection

' Every form, report and user control of the build reads its own .resx when it is built.
Public Class ResourceTests

    <Fact>
    Public Sub EveryFormReportAndUserControlCanBeConstructed()
        ' Some screens read the signed-in user or call the services when they are built, as after the program's sign-in.
        Prijavi()
        Dim server = StandInServer()
        Try
            Dim asm = GetType(LineWin.colDogadjaji).Assembly
            For Each t In asm.GetTypes()
                If t.IsAbstract OrElse t.IsGenericTypeDefinition OrElse Not GetType(Component).IsAssignableFrom(t) Then Continue For
                If t.GetConstructor(Type.EmptyTypes) Is Nothing Then Continue For
                If t.GetMethod("InitializeComponent", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public) Is Nothing Then Continue For
                Try
                    CType(Activator.CreateInstance(t), IDisposable).Dispose()
                Catch ex As Exception
                    Throw New Exception(t.FullName & " could not be constructed: " & ex.ToString())
                End Try
            Next
        Finally
            server.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub ProgramResourcesGiveTheirPlaceholders()
        Assert.IsType(Of System.Drawing.Bitmap)(LineWin.My.Resources.Resources._1)
        Assert.Empty(LineWin.My.Resources.Resources.Bosanski)
    End Sub

End Class
