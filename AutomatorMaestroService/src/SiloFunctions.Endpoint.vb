' Points this SOAP client at a URL from application settings and tracks whether default
' credentials were set implicitly, so only implicitly set credentials are dropped when the URL
' moves off a local file-system service.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class SiloFunctions
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Sub New()
        MyBase.New
        Me.Url = My.MySettings.Default.obrenixViewer_MaestroService_SiloFunctions
        ' Local file-system services get default credentials automatically, and the flag records
        ' this as implicit.
        If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
            Me.UseDefaultCredentials = true
            Me.useDefaultCredentialsSetExplicitly = false
        Else
            Me.useDefaultCredentialsSetExplicitly = true
        End If
    End Sub
    
    '''<remarks/>
    Public Shadows Property Url() As String
        Get
            Return MyBase.Url
        End Get
        Set
            ' Credentials are dropped only when leaving a local service for a non-local one and no
            ' caller set them.
            If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                        AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                        AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                MyBase.UseDefaultCredentials = false
            End If
            MyBase.Url = value
        End Set
    End Property
    
    '''<remarks/>
    Public Shadows Property UseDefaultCredentials() As Boolean
        Get
            Return MyBase.UseDefaultCredentials
        End Get
        Set
            MyBase.UseDefaultCredentials = value
            ' Any assignment, even false, counts as explicit, so later Url changes leave
            ' credentials alone.
            Me.useDefaultCredentialsSetExplicitly = true
        End Set
    End Property
    
End Class
