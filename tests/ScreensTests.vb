Imports System.Diagnostics
Imports System.Drawing.Printing
Imports PlotBuilder

Public Class ScreensTests

    <Fact>
    Public Sub EveryFormCanBeCreatedAndShown()
        ' Each type must have a public parameterless constructor, because Activator.CreateInstance
        ' is called with no arguments.
        Dim forms As Type() = {GetType(formMain), GetType(formChapter), GetType(formCharacter), GetType(formNotes),
            GetType(formSubPlot), GetType(formSynopsis), GetType(formManuscript2), GetType(formOptions), GetType(formPrint),
            GetType(formStatistics), GetType(formUpdate), GetType(formAbout), GetType(formRename), GetType(formChoose),
            GetType(formPleaseWait), GetType(formDebug), GetType(SplashScreen)}
        For Each formType In forms
            ' Using disposes each form even if Show or the assertion throws, and the type name
            ' labels a failing check.
            Using form As Form = Activator.CreateInstance(formType)
                form.Show()
                Assert.True(form.Visible, formType.Name)
                form.Close()
            End Using
        Next
    End Sub

    <Fact>
    Public Sub PrintSettingsReachTheDocumentAndTheDialog()
        ' Both the document and the dialog are supplied before the setters run; Landscape is
        ' expected to reach the document's default page settings, and the dialog is expected to
        ' use the extended style.
        Dim settings As New printForm With {.PrintDocument = New PrintDocument(), .PrintDialog = New PrintDialog()}
        settings.Landscape = True
        settings.FitToPage = True
        ' No printer is installed here, and the Landscape getter asks for one: read the value held.
        Assert.Equal(True, GetType(PageSettings).GetField("landscape", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(settings.PrintDocument.DefaultPageSettings))
        Assert.True(settings.PrintDialog.UseEXDialog)
    End Sub

    <Fact>
    Public Sub ProgramStartsWithoutErrors()
        Dim exe As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PlotBuilder.exe")
        ' Runs the built program under mono with standard error captured, so any exception text it
        ' writes makes the final check fail.
        Using program As Process = Process.Start(New ProcessStartInfo("mono", $"""{exe}""") With {.UseShellExecute = False, .RedirectStandardError = True})
            ' WaitForExit returns False when the program is still running after four seconds,
            ' which shows that it did not exit during startup.
            Assert.False(program.WaitForExit(4000))
            ' Killing the process first lets ReadToEnd reach the end of the error stream instead
            ' of waiting on a live process.
            program.Kill()
            ' Mono's X11 driver notes an X input method setting (XMODIFIERS, locale) that it can't use: that is the machine's, not an error.
            Assert.Equal("", program.StandardError.ReadToEnd().Replace("Could not set X locale modifiers" & vbLf, ""))
        End Using
    End Sub

End Class
