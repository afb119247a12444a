Imports System.IO

''' <summary>The pictures and texts the designers read from the forms' .resx files and My.Resources.</summary>
<TestFixture, RequiresThread(Threading.ApartmentState.STA)>
Public Class ResourceTests

    <Test>
    Public Sub EveryFormWithAResxBuildsItsControls()
        TestDatabase.Fresh()
        Dim resx As String() = GetType(EGramsevakPro.MDI).Assembly.GetManifestResourceNames().Where(Function(n) n.EndsWith(".resources") AndAlso n <> "EGramsevakPro.Resources.resources").ToArray()
        Assert.That(resx.Length, [Is].GreaterThanOrEqualTo(20))
        For Each name As String In resx
            Dim formType As Type = GetType(EGramsevakPro.MDI).Assembly.GetType(Path.GetFileNameWithoutExtension(name), True)
            ' InitializeComponent reads every key the designer asks for.
            Using f As Form = CType(Activator.CreateInstance(formType), Form)
                Assert.That(f.Controls.Count, [Is].GreaterThan(0), formType.Name)
            End Using
        Next
    End Sub
End Class
