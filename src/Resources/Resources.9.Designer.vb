Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property WDBSTR__1933726970_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1933726970_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1933726970_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1933726970_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1954704556_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1954704556_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1954704556_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1954704556_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1964317981_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1964317981_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1964317981_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1964317981_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__198482092_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__198482092_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__198482092_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__198482092_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1996866455_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1996866455_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1996866455_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1996866455_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__2048484913_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__2048484913_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__2048484913_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__2048484913_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__2080063184_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__2080063184_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__2080063184_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__2080063184_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__2090977927_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__2090977927_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__2090977927_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__2090977927_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__2093114929_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__2093114929_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__2093114929_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__2093114929_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__210682901_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__210682901_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__210682901_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__210682901_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__225152601_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__225152601_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__225152601_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__225152601_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__251307158_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__251307158_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__251307158_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__251307158_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__258426340_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__258426340_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__258426340_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__258426340_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__271620833_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__271620833_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__271620833_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__271620833_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__282537267_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__282537267_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__282537267_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__282537267_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__303098380_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__303098380_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__303098380_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__303098380_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__309410286_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__309410286_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__309410286_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__309410286_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__329399977_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__329399977_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__329399977_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__329399977_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__367708979_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__367708979_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__367708979_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__367708979_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__368681479_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__368681479_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__368681479_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__368681479_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__378812896_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__378812896_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__378812896_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__378812896_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__400556480_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__400556480_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__400556480_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__400556480_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__437184587_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__437184587_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__437184587_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__437184587_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__440884869_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__440884869_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__440884869_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__440884869_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__471724683_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__471724683_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__471724683_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__471724683_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__512619560_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__512619560_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__512619560_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__512619560_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__514350486_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__514350486_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__514350486_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__514350486_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__551802192_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__551802192_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__551802192_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__551802192_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__582294034_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__582294034_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__582294034_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__582294034_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__607211792_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__607211792_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__607211792_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__607211792_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__642619188_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__642619188_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__642619188_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__642619188_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__646080891_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__646080891_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__646080891_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__646080891_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__666820346_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__666820346_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__666820346_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__666820346_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__667900896_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__667900896_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__667900896_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__667900896_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__695583903_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__695583903_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__695583903_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__695583903_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__705721347_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__705721347_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__705721347_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__705721347_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__739349205_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__739349205_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__739349205_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__739349205_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__741779379_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__741779379_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__741779379_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__741779379_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__774503314_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__774503314_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__774503314_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__774503314_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__785500885_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__785500885_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__785500885_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__785500885_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__799365114_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__799365114_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__799365114_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__799365114_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__837830687_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__837830687_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__837830687_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__837830687_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__839796755_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__839796755_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__839796755_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__839796755_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__840189982_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__840189982_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__840189982_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__840189982_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__848381971_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__848381971_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__848381971_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__848381971_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__901473841_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__901473841_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__901473841_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__901473841_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__91129730_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__91129730_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__91129730_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__91129730_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__946167458_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__946167458_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__946167458_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__946167458_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__991164640_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__991164640_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__991164640_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__991164640_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1003310652_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1003310652_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1003310652_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1003310652_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1026175990_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1026175990_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1026175990_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1026175990_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1030688730_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1030688730_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1030688730_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1030688730_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_104094408_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_104094408_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_104094408_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_104094408_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1068540025_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1068540025_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1068540025_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1068540025_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1134106571_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1134106571_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1134106571_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1134106571_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1150218584_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1150218584_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1150218584_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1150218584_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1177964006_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1177964006_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1177964006_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1177964006_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1181915593_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1181915593_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1181915593_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1181915593_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1195320844_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1195320844_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1195320844_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1195320844_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1202029901_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1202029901_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1202029901_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1202029901_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1207026021_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1207026021_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1207026021_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1207026021_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1222548106_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1222548106_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1222548106_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1222548106_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1236064757_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1236064757_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1236064757_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1236064757_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_127315475_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_127315475_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_127315475_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_127315475_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1369026363_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1369026363_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1369026363_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1369026363_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1437178319_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1437178319_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1437178319_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1437178319_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1442666899_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1442666899_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1442666899_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1442666899_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1443566260_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1443566260_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1443566260_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1443566260_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_144879092_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_144879092_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_144879092_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_144879092_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1474328178_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1474328178_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1474328178_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1474328178_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1478150386_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1478150386_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1478150386_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1478150386_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1497285818_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1497285818_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1497285818_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1497285818_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1510095479_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1510095479_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1510095479_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1510095479_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1545093300_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1545093300_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1545093300_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1545093300_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1551095862_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1551095862_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1551095862_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1551095862_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1564252617_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1564252617_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1564252617_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1564252617_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1596589150_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1596589150_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1596589150_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1596589150_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1635416559_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1635416559_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1635416559_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1635416559_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1653846437_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1653846437_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1653846437_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1653846437_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1677206827_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1677206827_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1677206827_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1677206827_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1694392760_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1694392760_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1694392760_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1694392760_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1695352907_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1695352907_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1695352907_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1695352907_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1698899767_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1698899767_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1698899767_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1698899767_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1702656102_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1702656102_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1702656102_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1702656102_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1712752607_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1712752607_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1712752607_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1712752607_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1762535974_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1762535974_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1762535974_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1762535974_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1779633218_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1779633218_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1779633218_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1779633218_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1819515343_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1819515343_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1819515343_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1819515343_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1855242239_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1855242239_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1855242239_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1855242239_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1872359464_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1872359464_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1872359464_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1872359464_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1926369779_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1926369779_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1926369779_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1926369779_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1957933830_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1957933830_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1957933830_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1957933830_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_197222819_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_197222819_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_197222819_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_197222819_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1973208759_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1973208759_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1973208759_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1973208759_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1991219657_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1991219657_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_1991219657_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_1991219657_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_2000500341_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_2000500341_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_2000500341_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_2000500341_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_2024369541_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_2024369541_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_2024369541_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_2024369541_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_2051327156_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_2051327156_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_2051327156_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_2051327156_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_2056457150_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR_2056457150_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR_2056457150_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR_2056457150_IT", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
