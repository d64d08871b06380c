Option Strict On
Option Explicit On


Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property WDBSTR_2058136000_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_2058136000_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_2058136000_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_2058136000_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_2061987134_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_2061987134_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_2061987134_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_2061987134_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_2069373297_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_2069373297_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_2069373297_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_2069373297_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_2088861627_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_2088861627_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_2088861627_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_2088861627_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_2093809139_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_2093809139_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_2093809139_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_2093809139_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_211368241_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_211368241_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_211368241_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_211368241_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_212586368_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_212586368_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_212586368_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_212586368_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_216886646_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_216886646_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_216886646_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_216886646_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_232246748_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_232246748_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_232246748_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_232246748_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_237598674_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_237598674_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_237598674_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_237598674_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_238928714_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_238928714_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_238928714_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_238928714_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_245537231_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_245537231_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_245537231_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_245537231_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_246385153_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_246385153_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_246385153_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_246385153_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_260689532_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_260689532_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_260689532_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_260689532_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_399680179_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_399680179_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_399680179_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_399680179_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_417241545_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_417241545_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_417241545_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_417241545_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_428174139_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_428174139_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_428174139_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_428174139_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_446086455_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_446086455_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_446086455_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_446086455_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_454271804_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_454271804_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_454271804_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_454271804_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_480108474_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_480108474_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_480108474_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_480108474_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_484984135_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_484984135_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_484984135_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_484984135_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_489172320_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_489172320_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_489172320_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_489172320_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_510544545_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_510544545_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_510544545_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_510544545_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_528053631_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_528053631_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_528053631_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_528053631_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_550667548_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_550667548_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_550667548_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_550667548_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_55142616_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_55142616_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_55142616_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_55142616_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_566051571_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_566051571_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_566051571_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_566051571_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_585027860_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_585027860_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_585027860_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_585027860_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_608545606_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_608545606_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_608545606_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_608545606_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_626648168_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_626648168_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_626648168_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_626648168_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_636691861_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_636691861_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_636691861_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_636691861_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_654570103_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_654570103_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_654570103_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_654570103_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_657042976_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_657042976_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_657042976_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_657042976_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_799578569_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_799578569_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_799578569_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_799578569_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_805886574_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_805886574_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_854467719_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_854467719_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_854467719_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_854467719_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_868096448_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_868096448_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_868096448_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_868096448_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_871646428_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_871646428_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_871646428_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_871646428_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_881532931_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_881532931_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_881532931_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_881532931_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_904659259_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_904659259_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_904659259_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_904659259_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_914357778_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_914357778_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_914357778_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_914357778_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_931888546_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_931888546_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_931888546_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_931888546_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_959620347_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_959620347_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_959620347_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_959620347_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_976002181_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_976002181_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_976002181_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_976002181_IT", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
