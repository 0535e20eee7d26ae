' Stand-in for the office suite's CLI UNO bridge (cli_uno, cli_ure, cli_oootypes), which no package
' registry serves. It keeps the members that UnoConversion.vb calls and hands the work on to
' LibreOffice: storeToURL runs "soffice --headless --convert-to EXT:FILTER", with soffice found in
' the folder that UNO_PATH names, as the real bridge finds the office.
Imports System.IO

Namespace uno

    Public Structure Any
        Public ReadOnly Value As Object

        Public Sub New(value As Object)
            Me.Value = value
        End Sub
    End Structure

End Namespace

Namespace uno.util

    Public Class Bootstrap
        ''' <summary>Finds the office through UNO_PATH and gives a context for it.</summary>
        Public Shared Function bootstrap() As unoidl.com.sun.star.uno.XComponentContext
            ' The bridge's own bootstrap starts an office process and connects to it; this stub
            ' only checks that soffice exists in the UNO_PATH folder and starts nothing until
            ' storeToURL.
            Dim unoPath As String = Environment.GetEnvironmentVariable("UNO_PATH")
            If String.IsNullOrEmpty(unoPath) Then Throw New System.Exception("UNO_PATH is not set: the office cannot be found")
            Dim soffice As String = Path.Combine(unoPath.Replace("\", "/"), "soffice")
            If Not File.Exists(soffice) Then Throw New System.Exception("no office at " & soffice)
            Return New OfficeContext(soffice)
        End Function
    End Class

    Friend Class OfficeContext
        Implements unoidl.com.sun.star.uno.XComponentContext, unoidl.com.sun.star.lang.XMultiServiceFactory

        Private ReadOnly soffice As String

        Public Sub New(soffice As String)
            Me.soffice = soffice
        End Sub

        Public Function getServiceManager() As unoidl.com.sun.star.lang.XMultiServiceFactory Implements unoidl.com.sun.star.uno.XComponentContext.getServiceManager
            Return Me
        End Function

        Public Function createInstance(serviceName As String) As Object Implements unoidl.com.sun.star.lang.XMultiServiceFactory.createInstance
            If serviceName <> "com.sun.star.frame.Desktop" Then Throw New System.Exception("no service " & serviceName)
            Return New OfficeDesktop(soffice)
        End Function
    End Class

    Friend Class OfficeDesktop
        Implements unoidl.com.sun.star.frame.XComponentLoader

        Private ReadOnly soffice As String

        Public Sub New(soffice As String)
            Me.soffice = soffice
        End Sub

        Public Function loadComponentFromURL(url As String, targetFrameName As String, searchFlags As Integer, arguments() As unoidl.com.sun.star.beans.PropertyValue) As unoidl.com.sun.star.lang.XComponent Implements unoidl.com.sun.star.frame.XComponentLoader.loadComponentFromURL
            ' The office's loader opens and reads the document at this call; this stub only checks
            ' that the file exists, so a file the office cannot read fails only later, at
            ' storeToURL.
            Dim source As String = OfficeDocument.LocalPath(url)
            If Not File.Exists(source) Then Throw New System.Exception("cannot load " & url)
            Return New OfficeDocument(soffice, source)
        End Function
    End Class

    Friend Class OfficeDocument
        Implements unoidl.com.sun.star.lang.XComponent, unoidl.com.sun.star.frame.XStorable

        Private soffice As String
        Private source As String

        Public Sub New(soffice As String, source As String)
            Me.soffice = soffice
            Me.source = source
        End Sub

        Friend Shared Function LocalPath(url As String) As String
            Dim localFile As String = url.Substring("file:///".Length)
            Return If(localFile.StartsWith("/"), localFile, "/" & localFile)
        End Function

        ''' <summary>Writes the document to url with the FilterName (and FilterOptions) given.</summary>
        Public Sub storeToURL(url As String, arguments() As unoidl.com.sun.star.beans.PropertyValue) Implements unoidl.com.sun.star.frame.XStorable.storeToURL
            If source Is Nothing Then Throw New System.Exception("the document is disposed")
            Dim target As String = LocalPath(url)
            Dim extension As String = Path.GetExtension(target).TrimStart("."c)
            Dim conversion As String = extension
            For Each name As String In {"FilterName", "FilterOptions"}
                For Each argument As unoidl.com.sun.star.beans.PropertyValue In arguments
                    If argument IsNot Nothing AndAlso argument.Name = name Then conversion &= ":" & CStr(argument.Value.Value)
                Next
            Next
            Dim work As String = Path.Combine(Path.GetTempPath(), "uno-" & Guid.NewGuid().ToString("N"))
            Directory.CreateDirectory(work)
            Try
                Dim profile As String = "file://" & Path.Combine(Path.GetTempPath(), "uno-profile")
                Dim info As New ProcessStartInfo(soffice, String.Format("-env:UserInstallation={0} --headless --norestore --convert-to ""{1}"" --outdir ""{2}"" ""{3}""", profile, conversion, work, source))
                info.UseShellExecute = False
                info.RedirectStandardOutput = True
                info.RedirectStandardError = True
                Using office As Process = Process.Start(info)
                    Dim errors As String = office.StandardError.ReadToEnd() & office.StandardOutput.ReadToEnd()
                    office.WaitForExit()
                    Dim written As String = Path.Combine(work, Path.GetFileNameWithoutExtension(source) & "." & extension)
                    If Not File.Exists(written) Then Throw New System.Exception("the office wrote no " & extension & " file: " & errors)
                    If File.Exists(target) Then File.Delete(target)
                    File.Move(written, target)
                End Using
            Finally
                Directory.Delete(work, True)
            End Try
        End Sub

        Public Sub dispose() Implements unoidl.com.sun.star.lang.XComponent.dispose
            source = Nothing
        End Sub
    End Class

End Namespace

Namespace unoidl.com.sun.star.beans
    Public Class PropertyValue
        Public Name As String
        Public Value As Global.uno.Any
    End Class
End Namespace

Namespace unoidl.com.sun.star.uno
    Public Interface XComponentContext
        Function getServiceManager() As unoidl.com.sun.star.lang.XMultiServiceFactory
    End Interface
End Namespace

Namespace unoidl.com.sun.star.lang
    Public Interface XMultiServiceFactory
        Function createInstance(serviceName As String) As Object
    End Interface

    Public Interface XComponent
        Sub dispose()
    End Interface
End Namespace

Namespace unoidl.com.sun.star.frame
    Public Interface XComponentLoader
        Function loadComponentFromURL(url As String, targetFrameName As String, searchFlags As Integer, arguments() As unoidl.com.sun.star.beans.PropertyValue) As unoidl.com.sun.star.lang.XComponent
    End Interface

    Public Interface XStorable
        Sub storeToURL(url As String, arguments() As unoidl.com.sun.star.beans.PropertyValue)
    End Interface
End Namespace
