''' <summary>
''' Wraps one remote service client behind shared, parameterless-instance-free calls: callers first
''' set UserName, Password and ServicePassword, then each Genel method builds a request carrying
''' those three values plus an operation-specific inner request, calls one service operation and
''' returns the list found in the response's Sonuc. The credentials live in shared fields, so they
''' are process-wide and every call reads whatever was last assigned. Each call opens and disposes
''' its own client, so calls share no connection state. Bildirim has only a private constructor and
''' holds nothing.
''' </summary>
Public NotInheritable Class Service

    ''' <summary>
    ''' Shared across the whole process; until a caller assigns them they are Nothing and are sent
    ''' to the service as such.
    ''' </summary>
    Private Shared m_UserName As String
    Private Shared m_Password As String
    Private Shared m_ServicePassword As String

    ''' <summary>
    ''' Private so the class cannot be instantiated; all access goes through the shared members.
    ''' </summary>
    Private Sub New()
    End Sub

    Public Shared Property UserName As String
        Get
            Return m_UserName
        End Get
        Set(ByVal value As String)
            m_UserName = value
        End Set
    End Property
    Public Shared Property Password As String
        Get
            Return m_Password
        End Get
        Set(value As String)
            m_Password = value
        End Set
    End Property
    Public Shared Property ServicePassword As String
        Get
            Return m_ServicePassword
        End Get
        Set(value As String)
            m_ServicePassword = value
        End Set
    End Property

    Public NotInheritable Class Bildirim

        Private Sub New()
        End Sub

    End Class

    Public NotInheritable Class Genel

        Private Sub New()
        End Sub

        ''' <summary>
        ''' Calls the Iller operation with an empty inner request, so no filter is sent. The empty
        ''' list created first is replaced by the response's list, so the caller gets exactly what
        ''' the service returned, which may be Nothing.
        ''' </summary>
        Public Shared Function GetIlListesi() As List(Of GenelServiceReference.IlDTO)

            'Servis Cevabı Burada Set Ediliyor
            Dim ServisSonuc As New List(Of GenelServiceReference.IlDTO)

            ' The Using block disposes the client when the call ends, including when the call or
            ' the result access throws.
            Using Servis As New GenelServiceReference.GenelServiceClient()

                Dim _Response As GenelServiceReference.BaseResponseMessageOf_IllerCevap
                Dim _Request As GenelServiceReference.BaseRequestMessageOf_IllerIstek

                ' Credentials are read from the shared properties at this moment, so assigning new
                ' values affects only later calls.
                _Request = New GenelServiceReference.BaseRequestMessageOf_IllerIstek With {.UserName = UserName, .Password = Password, .ServicePassword = ServicePassword}

                _Request.Istek = New GenelServiceReference.IllerIstek()

                _Response = Servis.GenelServisIller(_Request)
                ' Reading Sonuc on a response that is Nothing, or one whose Sonuc is Nothing,
                ' raises NullReferenceException and nothing is returned.
                ServisSonuc = _Response.Sonuc.Iller

            End Using

            Return ServisSonuc

        End Function
        ''' <summary>
        ''' Same pattern as GetIlListesi, but the inner request carries ilId unchanged; no range
        ''' check is made here, so any Integer, including 0 or negative, reaches the service.
        ''' </summary>
        Public Shared Function GetIlceListesi(ByVal ilId As Integer) As List(Of GenelServiceReference.IlceDTO)

            'Servis Cevabı Burada Set Ediliyor
            Dim ServisSonuc As New List(Of GenelServiceReference.IlceDTO)

            Using Servis As New GenelServiceReference.GenelServiceClient()

                Dim _Response As GenelServiceReference.BaseResponseMessageOf_IlcelerCevap
                Dim _Request As GenelServiceReference.BaseRequestMessageOf_IlcelerIstek

                _Request = New GenelServiceReference.BaseRequestMessageOf_IlcelerIstek With {.UserName = UserName, .Password = Password, .ServicePassword = ServicePassword}

                _Request.Istek = New GenelServiceReference.IlcelerIstek With {.IlId = ilId}

                _Response = Servis.GenelServisIlceler(_Request)
                ServisSonuc = _Response.Sonuc.Ilceler

            End Using

            Return ServisSonuc

        End Function
        ''' <summary>
        ''' Same pattern, passing ilceId unchanged in the inner request's IlceId.
        ''' </summary>
        Public Shared Function GetBeldeListesi(ByVal ilceId As Integer) As List(Of GenelServiceReference.BeldeDTO)

            'Servis Cevabı Burada Set Ediliyor
            Dim ServisSonuc As New List(Of GenelServiceReference.BeldeDTO)

            Using Servis As New GenelServiceReference.GenelServiceClient()

                Dim _Response As GenelServiceReference.BaseResponseMessageOf_BeldelerCevap
                Dim _Request As GenelServiceReference.BaseRequestMessageOf_BeldelerIstek

                _Request = New GenelServiceReference.BaseRequestMessageOf_BeldelerIstek With {.UserName = UserName, .Password = Password, .ServicePassword = ServicePassword}

                _Request.Istek = New GenelServiceReference.BeldelerIstek With {.IlceId = ilceId}

                _Response = Servis.GenelServisBeldeler(_Request)
                ServisSonuc = _Response.Sonuc.Beldeler

            End Using

            Return ServisSonuc

        End Function

        ''' <summary>
        ''' No filter is sent; the returned list comes from the response's Isyerleri property rather
        ''' than a property named after the operation.
        ''' </summary>
        Public Shared Function GetIsyeriListesi() As List(Of GenelServiceReference.HalIciIsyeriDTO)

            'Servis Cevabı Burada Set Ediliyor
            Dim ServisSonuc As New List(Of GenelServiceReference.HalIciIsyeriDTO)

            Using Servis As New GenelServiceReference.GenelServiceClient()

                Dim _Response As GenelServiceReference.BaseResponseMessageOf_HalIciIsyeriCevap
                Dim _Request As GenelServiceReference.BaseRequestMessageOf_HalIciIsyeriIstek

                _Request = New GenelServiceReference.BaseRequestMessageOf_HalIciIsyeriIstek With {.UserName = UserName, .Password = Password, .ServicePassword = ServicePassword}

                _Request.Istek = New GenelServiceReference.HalIciIsyeriIstek()

                _Response = Servis.GenelServisHalIciIsyeri(_Request)
                ServisSonuc = _Response.Sonuc.Isyerleri

            End Using

            Return ServisSonuc

        End Function
        ''' <summary>
        ''' Same unfiltered pattern as GetIlListesi, returning the response's Subeler list.
        ''' </summary>
        Public Shared Function GetSubeListesi() As List(Of GenelServiceReference.SubeDTO)

            'Servis Cevabı Burada Set Ediliyor
            Dim ServisSonuc As New List(Of GenelServiceReference.SubeDTO)

            Using Servis As New GenelServiceReference.GenelServiceClient()

                Dim _Response As GenelServiceReference.BaseResponseMessageOf_SubelerCevap
                Dim _Request As GenelServiceReference.BaseRequestMessageOf_SubelerIstek

                _Request = New GenelServiceReference.BaseRequestMessageOf_SubelerIstek With {.UserName = UserName, .Password = Password, .ServicePassword = ServicePassword}

                _Request.Istek = New GenelServiceReference.SubelerIstek()

                _Response = Servis.GenelServisSubeler(_Request)
                ServisSonuc = _Response.Sonuc.Subeler

            End Using

            Return ServisSonuc

        End Function

    End Class

End Class
