' ******************************************************************************
' Stand-in for ClickOnce deployment (My.Application.Deployment), which Mono does not
' have. It is compiled only where there is no ClickOnce (see DalteVan.vbproj).
' UpdateLocation is the update location that a deployed copy would report, read
' from the environment variable DALTEVAN_UPDATE_LOCATION. When that is unset or
' empty the copy counts as not network-deployed, and UpdateLocation throws, as
' ClickOnce does.
' ******************************************************************************
Namespace My

    Partial Friend Class MyApplication

        Public Shadows ReadOnly Property Deployment() As StandInDeployment
            Get
                Return New StandInDeployment()
            End Get
        End Property
    End Class

    Friend Class StandInDeployment

        Public ReadOnly Property UpdateLocation() As Uri
            Get
                Dim location As String = Environment.GetEnvironmentVariable("DALTEVAN_UPDATE_LOCATION")
                If String.IsNullOrEmpty(location) Then
                    Throw New InvalidOperationException("Application identity is not set: the application was not network-deployed.")
                End If
                Return New Uri(location)
            End Get
        End Property
    End Class
End Namespace
