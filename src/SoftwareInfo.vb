''' <summary>
''' The program's name, version, copyright, web address and icon, as the version dialog shows them.
''' </summary>
Module SoftwareInfo

    ''' <summary>
    ''' The program's icon.
    ''' </summary>
    Public ReadOnly AppIcon As System.Drawing.Icon = My.Resources.mainicon

    ''' <summary>
    ''' The program's name, version and copyright, from its assembly information.
    ''' </summary>
    Public ReadOnly Name As String = My.Application.Info.ProductName
    Public ReadOnly Version As String = My.Application.Info.Version.ToString
    Public ReadOnly Copyright As String = My.Application.Info.Copyright

    ''' <summary>
    ''' The pre-release mark shown right after the version; empty for a release.
    ''' </summary>
    Public Const BetaVer As String = ""

    ''' <summary>
    ''' The program's web address.
    ''' </summary>
    Public Const Website As String = "https://example.com/"

End Module
