Namespace My
Partial Class MyApplication

    Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
        ' Registered at startup so it is in place before any Ionic.Zip type is needed.
        AddHandler AppDomain.CurrentDomain.AssemblyResolve, New ResolveEventHandler(AddressOf CurrentDomain_AssemblyResolve)
    End Sub

    Private zip As Reflection.Assembly

    ''' <summary>
    ''' incorpora la dll Ionic.Zip.dll ed la carica
    ''' </summary>
    Private Function CurrentDomain_AssemblyResolve(ByVal sender As Object, ByVal e As System.ResolveEventArgs) As System.Reflection.Assembly
        ' The embedded Ionic.Zip is loaded once, and returned only when e.Name asks for it.
        If zip Is Nothing Then
            Using ios As IO.Stream = _
                Reflection.Assembly.GetExecutingAssembly().GetManifestResourceStream("FeelEdit.Ionic.Zip.dll")
                Dim buffer(ios.Length) As Byte
                ios.Read(buffer, 0, CInt(ios.Length))
                zip = Reflection.Assembly.Load(buffer)
            End Using
        End If
        If New Reflection.AssemblyName(e.Name).Name = zip.GetName().Name Then Return zip
        Return Nothing
    End Function


End Class
End Namespace
