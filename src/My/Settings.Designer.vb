Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=dbserver.example\SQLEXPRESS;Initial Catalog=dbTalsavik2;Integrated Security=True")>  _
        Public ReadOnly Property TalsaVikConnectionString() As String
            Get
                Return CType(Me("TalsaVikConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property NrKonta() As String
            Get
                Return CType(Me("NrKonta"),String)
            End Get
            Set
                Me("NrKonta") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Twoja Firma")>  _
        Public Property Adres() As String
            Get
                Return CType(Me("Adres"),String)
            End Get
            Set
                Me("Adres") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("ul. ")>  _
        Public Property Adres1() As String
            Get
                Return CType(Me("Adres1"),String)
            End Get
            Set
                Me("Adres1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("00-000 KodPocztowy")>  _
        Public Property Adres2() As String
            Get
                Return CType(Me("Adres2"),String)
            End Get
            Set
                Me("Adres2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Miejscowość")>  _
        Public Property Miejscowosc() As String
            Get
                Return CType(Me("Miejscowosc"),String)
            End Get
            Set
                Me("Miejscowosc") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FormatMieszkaniowy() As String
            Get
                Return CType(Me("FormatMieszkaniowy"),String)
            End Get
            Set
                Me("FormatMieszkaniowy") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FormatEnergetyczny() As String
            Get
                Return CType(Me("FormatEnergetyczny"),String)
            End Get
            Set
                Me("FormatEnergetyczny") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Na podstawie art. 2, art. 3 ust. 2 i 3, art. 5 ust. 1, art. 17 ustawy z dnia 21 czerwca 2"& _ 
            "001 r. o dodatkach mieszkaniowych (Dz. U. 2017  poz. 180 ) oraz art.69 ustawy z "& _ 
            "dnia 13 listopada 2003 r. o dochodach jednostek samorządu terytorialnego ( Dz. U"& _ 
            ". 2014 r. poz. 1115, Rozporządzenia Rady Ministrów z dnia 28 grudnia 2001r. w spr"& _ 
            "awie dodatków mieszkaniowych (Dz.U. Nr 156, poz. 1817) i Uchwały Nr XI/91/2003 R"& _ 
            "ady Gminy Beltera w sprawie obniżenia wysokości wskaźników procentowych uwzględnia"& _ 
            "nych przy ustalaniu wysokości dodatku mieszkaniowego  po rozpatrzeniu wniosku")>  _
        Public Property PodstawaPrawna() As String
            Get
                Return CType(Me("PodstawaPrawna"),String)
            End Get
            Set
                Me("PodstawaPrawna") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Na podstawie danych zawartych we wniosku o przyznanie dodatku mieszkaniowego oraz dekl"& _ 
            "aracji o dochodach ustalono, że spełnia Pan(i) warunki uzasadniające jego otrzym"& _ 
            "anie. Wysokość dodatku mieszkaniowego w rozumieniu art. 6 ust.1 pkt - powołanej "& _ 
            "wyżej ustawy stanowi różnicę pomiędzy wydatkami faktycznie przypadającymi na nor"& _ 
            "matywną powierzchnię użytkową zajmowanego lokalu w wysokości 100% naliczonych i "& _ 
            "ponoszonych wydatków a wydatkami poniesionymi przez osobę otrzymującą dodatek, k"& _ 
            "tóre w przypadku gospodarstwa <ilos> osobowego wynoszą <procent> dochodów tego g"& _ 
            "ospodarstwa brutto. Za podstawę obliczenia dochodów przyjmuje się sumę dochodów "& _ 
            "tego gospodarstwa osiągniętych w okresie trzech miesięcy poprzedzających złożeni"& _ 
            "e wniosku o przyznanie dodatku mieszkaniowego. Natomiast kwota wydatków na miesz"& _ 
            "kanie jest ustalana na podstawie wydatków z ostatniego miesiąca.")>  _
        Public Property Uzasadnienie() As String
            Get
                Return CType(Me("Uzasadnienie"),String)
            End Get
            Set
                Me("Uzasadnienie") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Wyrażam zgodę na przekazywanie należnego mi ryczałtu na konto Zarządcy – Tak/Nie")>  _
        Public Property Zgoda() As String
            Get
                Return CType(Me("Zgoda"),String)
            End Get
            Set
                Me("Zgoda") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Od decyzji powyższej służy stronie odwołanie do Samorządowego Kolegium Odwoławczego "& _ 
            "w Białej Podlaskiej w terminie 14 dni od dnia jej doręczenia. Wniesienie odwołan"& _ 
            "ia nie wstrzymuje wypłaty dodatku.")>  _
        Public Property Odwolanie() As String
            Get
                Return CType(Me("Odwolanie"),String)
            End Get
            Set
                Me("Odwolanie") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("00-000 Beltera")>  _
        Public Property Kod() As String
            Get
                Return CType(Me("Kod"),String)
            End Get
            Set
                Me("Kod") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Na podstawie art. 104 ustawy z dnia 14 czerwca 1960 r. Kodeks postępowania administr"& _ 
            "acyjnego (Dz. U. z 2013 r. poz. 267) oraz art. 5c i art. 5d ustawy z dnia 10 kwi"& _ 
            "etnia 1997 r. - Prawo energetyczne (Dz. U. z 2012 r. poz. 1059 z późn. zm.) oraz"& _ 
            " obwieszczenia Ministra Energii z dnia 27 kwietnia 2018 r. (M.P. z 2018 poz. 450"& _ 
            ")")>  _
        Public Property PodstawaEnergetyczny() As String
            Get
                Return CType(Me("PodstawaEnergetyczny"),String)
            End Get
            Set
                Me("PodstawaEnergetyczny") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Od decyzji służy odwołanie do Samorządowego Kolegium Odwoławczego w  Białej Podlask"& _ 
            "iej za  pośrednictwem  Wójta Gminy  terminie 14 dni od daty doręczenia. Informuj"& _ 
            "ę, iż w przypadku utraty uprawnień do dodatku mieszkaniowego lub rozwiązania umo"& _ 
            "wy kompleksowej lub umowy sprzedaży energii elektrycznej decyzja o przyznaniu do"& _ 
            "datku energetycznego podlega wygaszeniu.")>  _
        Public Property PouczenieEnergetyczny() As String
            Get
                Return CType(Me("PouczenieEnergetyczny"),String)
            End Get
            Set
                Me("PouczenieEnergetyczny") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Przyznać dodatek mieszkaniowy w kwocie  <kwotacalk> zł (słownie: <slownie>) miesięcznie"& _ 
            " w okresie od  <okresod> r. do <okresdo> r. Kwota  <kwotazarz> zł będzie przelewa"& _ 
            "na na konto zarządcy domu. Kwota <kwotaryczalt> zł stanowiąca ryczałt na zakup o"& _ 
            "pału będzie wypłacona wnioskodawcy.")>  _
        Public Property OrzeczenieMieszkaniowy() As String
            Get
                Return CType(Me("OrzeczenieMieszkaniowy"),String)
            End Get
            Set
                Me("OrzeczenieMieszkaniowy") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("50")>  _
        Public Property ObnizenieUchalaProcent() As Decimal
            Get
                Return CType(Me("ObnizenieUchalaProcent"),Decimal)
            End Get
            Set
                Me("ObnizenieUchalaProcent") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=dbserver.example\sqlexpress;Initial Catalog=dbTalsavik2;Integrated Security=True")>  _
        Public Property ConnectionString() As String
            Get
                Return CType(Me("ConnectionString"),String)
            End Get
            Set
                Me("ConnectionString") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("To jest pouczenie")>  _
        Public Property Pouczenie() As String
            Get
                Return CType(Me("Pouczenie"),String)
            End Get
            Set
                Me("Pouczenie") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property EnergetycznyUzasadnienie() As String
            Get
                Return CType(Me("EnergetycznyUzasadnienie"),String)
            End Get
            Set
                Me("EnergetycznyUzasadnienie") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Klauzula() As String
            Get
                Return CType(Me("Klauzula"),String)
            End Get
            Set
                Me("Klauzula") = value
            End Set
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=dbserver.example\sqlexpress;Initial Catalog=dbTalsavik2;Integrated Security=True")>  _
        Public ReadOnly Property Talsavik2ConnectionString() As String
            Get
                Return CType(Me("Talsavik2ConnectionString"),String)
            End Get
        End Property
    End Class
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.TalsaVik.My.MySettings
            Get
                Return Global.TalsaVik.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
