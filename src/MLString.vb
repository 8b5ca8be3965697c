Imports System.Globalization
Imports System.Threading
Imports System.Reflection

Module MLString
    ' -------------------------------------------------------------------------------
    ' Name : MLString.vb
    ' Description : MLString module for RendaVan main project
    ' This Module is created for the support of resource production selection
    ' -------------------------------------------------------------------------------
    Private RootNamespace As String = "RendaVan"
    ''' <summary>
    ''' Resource names are built from the root namespace, so renaming the namespace breaks the
    ''' lookup.
    ''' </summary>
    Private ResMgr As New Resources.ResourceManager(RootNamespace & ".MultiLang", _
                Assembly.GetExecutingAssembly)


    Public SupportedCultures() As String = {"nl", "fr", "en", "es"}


    Public Sub ml_UseCulture(ByVal ci As CultureInfo)
        Thread.CurrentThread.CurrentUICulture = ci
    End Sub
    ''' <summary>
    ''' Returns the default text whatever the ID is.
    ''' </summary>
    Function ml_string1(ByVal StringID As Integer, Optional ByVal Text As String = "") As String
        Return Text
    End Function

    ''' <summary>
    ''' The resource key is the prefix from string 179 (default "_") followed by the number, e.g.
    ''' "_56".
    ''' </summary>
    Function ml_resource1(ByVal StringID As Integer) As String
        Return ResMgr.GetString(ml_string(179, "_") & StringID.ToString)

    End Function

End Module
