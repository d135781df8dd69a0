Namespace My.Resources

    'Clase de recursos fuertemente tipados del proyecto, sobre "AcercaDe.Resources" (My Project\Resources.resx).
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("AcercaDe.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property key380() As String
            Get
                Return ResourceManager.GetString("key380")
            End Get
        End Property

        Friend ReadOnly Property key384() As String
            Get
                Return ResourceManager.GetString("key384")
            End Get
        End Property

        Friend ReadOnly Property key388() As String
            Get
                Return ResourceManager.GetString("key388")
            End Get
        End Property

        Friend ReadOnly Property key392() As String
            Get
                Return ResourceManager.GetString("key392")
            End Get
        End Property

        Friend ReadOnly Property key396() As String
            Get
                Return ResourceManager.GetString("key396")
            End Get
        End Property

        Friend ReadOnly Property key400() As String
            Get
                Return ResourceManager.GetString("key400")
            End Get
        End Property

        Friend ReadOnly Property key404() As String
            Get
                Return ResourceManager.GetString("key404")
            End Get
        End Property

        Friend ReadOnly Property key408() As String
            Get
                Return ResourceManager.GetString("key408")
            End Get
        End Property

        Friend ReadOnly Property key412() As String
            Get
                Return ResourceManager.GetString("key412")
            End Get
        End Property

        Friend ReadOnly Property key416() As String
            Get
                Return ResourceManager.GetString("key416")
            End Get
        End Property

        Friend ReadOnly Property key420() As String
            Get
                Return ResourceManager.GetString("key420")
            End Get
        End Property

        Friend ReadOnly Property key424() As String
            Get
                Return ResourceManager.GetString("key424")
            End Get
        End Property

        Friend ReadOnly Property key428() As String
            Get
                Return ResourceManager.GetString("key428")
            End Get
        End Property

        Friend ReadOnly Property key432() As String
            Get
                Return ResourceManager.GetString("key432")
            End Get
        End Property

        Friend ReadOnly Property key436() As String
            Get
                Return ResourceManager.GetString("key436")
            End Get
        End Property

        Friend ReadOnly Property key440() As String
            Get
                Return ResourceManager.GetString("key440")
            End Get
        End Property

        Friend ReadOnly Property key444() As String
            Get
                Return ResourceManager.GetString("key444")
            End Get
        End Property

        Friend ReadOnly Property key448() As String
            Get
                Return ResourceManager.GetString("key448")
            End Get
        End Property

        Friend ReadOnly Property key452() As String
            Get
                Return ResourceManager.GetString("key452")
            End Get
        End Property

        Friend ReadOnly Property key456() As String
            Get
                Return ResourceManager.GetString("key456")
            End Get
        End Property

        Friend ReadOnly Property key460() As String
            Get
                Return ResourceManager.GetString("key460")
            End Get
        End Property

        Friend ReadOnly Property key464() As String
            Get
                Return ResourceManager.GetString("key464")
            End Get
        End Property

        Friend ReadOnly Property key468() As String
            Get
                Return ResourceManager.GetString("key468")
            End Get
        End Property

        Friend ReadOnly Property key472() As String
            Get
                Return ResourceManager.GetString("key472")
            End Get
        End Property

        Friend ReadOnly Property key476() As String
            Get
                Return ResourceManager.GetString("key476")
            End Get
        End Property

        Friend ReadOnly Property key480() As String
            Get
                Return ResourceManager.GetString("key480")
            End Get
        End Property

        Friend ReadOnly Property key484() As String
            Get
                Return ResourceManager.GetString("key484")
            End Get
        End Property

        Friend ReadOnly Property key488() As String
            Get
                Return ResourceManager.GetString("key488")
            End Get
        End Property

        Friend ReadOnly Property key492() As String
            Get
                Return ResourceManager.GetString("key492")
            End Get
        End Property

        Friend ReadOnly Property key496() As String
            Get
                Return ResourceManager.GetString("key496")
            End Get
        End Property

        Friend ReadOnly Property key500() As String
            Get
                Return ResourceManager.GetString("key500")
            End Get
        End Property

        Friend ReadOnly Property key504() As String
            Get
                Return ResourceManager.GetString("key504")
            End Get
        End Property

        Friend ReadOnly Property key508() As String
            Get
                Return ResourceManager.GetString("key508")
            End Get
        End Property

        Friend ReadOnly Property key524() As String
            Get
                Return ResourceManager.GetString("key524")
            End Get
        End Property

        Friend ReadOnly Property key528() As String
            Get
                Return ResourceManager.GetString("key528")
            End Get
        End Property

        Friend ReadOnly Property key532() As String
            Get
                Return ResourceManager.GetString("key532")
            End Get
        End Property

        Friend ReadOnly Property key548() As String
            Get
                Return ResourceManager.GetString("key548")
            End Get
        End Property

        Friend ReadOnly Property key552() As String
            Get
                Return ResourceManager.GetString("key552")
            End Get
        End Property

        Friend ReadOnly Property key556() As String
            Get
                Return ResourceManager.GetString("key556")
            End Get
        End Property

        Friend ReadOnly Property key560() As String
            Get
                Return ResourceManager.GetString("key560")
            End Get
        End Property
    End Module
End Namespace
