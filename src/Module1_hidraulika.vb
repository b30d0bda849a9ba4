''' <summary>
''' Holds program-wide state as public module fields, with no methods of its own: numeric and string
''' settings, string and Double lists, a default calculation-type string, and angle constants in
''' radians. Because a VB module's members are shared, a write from any code changes the value for
''' every other reader, so the order in which code sets and reads these fields matters.
''' </summary>
Public Module Module1_hidraulika

    'SK
    Public BROJ_STAN_IDENT_SK As Integer
    ''' <summary>
    ''' Fields without initializers start at 0 (Integer, Double) or Nothing (String) until some code
    ''' assigns them.
    ''' </summary>
    Public POSTOTAK_TUDE_VODE_IDENT_SK As Integer
    Public H_BROJ_STANOVNIKA_SK As Double
    Public H_POSTOTAK_TUDE_VODE_SK As Double 'omjer vode
    Public koeficijent_neravnomjernosti_SK_ident_SK As Integer
    Public koeficijent_neravnomjernosti_SK As Double
    Public koeficijent_neravnomjernosti_SK_IND_SK As Double
    Public GLOBAL_MATERIJAL_CIJEVI_C_SK As String
    Public GLOBAL_OIB_CIJEVI_SK As String
    Public GLOBAL_DN_SK_ID_CIJEVI_SK As String
    Public GLOBAL_DEB_STJENKE_F2_SK As String
    Public MINIMALNI_PROFIL_CIJEVI_SK_POCETNI_SK As Double
    Public GLOBAL_DEBLJINA_STJENKE_SK As String
    Public MINIMALNI_PROFIL_CIJEVI_SK As Double
    Public ISPUNJENOST_PROFILA_SK As Double
    Public KORISITI_AUTOMATSKO_DIMENZIONIRANJE_SK As Integer
    Public IDENTIFIKATOR_ISKOP_SK As Integer
    Public broj_zaglavlja_PUBLIC_SK As Integer
    Public PROMJENA_CELIJE_SK As Integer
    ''' <summary>
    ''' These three lists are created empty at load, so they are never Nothing unless reassigned,
    ''' and their contents persist between uses until some code clears them.
    ''' </summary>
    Public ODNOS_Q_SK As New List(Of Double)
    Public ODNOS_V_SK As New List(Of Double)
    Public ODNOS_H_SK As New List(Of Double)
    Public GLOBAL_DN_SK As String
    Public GLOBAL_PAD_CIJEVI_SK As String
    Public GLOBAL_PODACI_PRORACUNA_SK As String
    Public GLOBAL_DULJINA_CIJEVI_SK As String
    Public GLOBAL_NAZIV_OKNA_SK As String
    Public NOD_str_SK As String

    ''' <summary>
    ''' Each list is created once at load and shared, so items added on one pass stay there for
    ''' later passes unless some code clears the list.
    ''' </summary>
    Public Lista_Kon_dotok_f2_SK_UKUPNO_SK As New List(Of String)
    Public Lista_Kon_dotok_f2_SK As New List(Of String)

    Public Lista_Oib_cijevi_f2_SK As New List(Of String)
    Public Lista_ID_OD_cijevi_f2_SK As New List(Of String)
    Public Lista_MAT_cijevi_f2_SK As New List(Of String)
    Public Lista_debljina_stjenke_f2_SK As New List(Of String)


    Public NOD_ROOT_SK1_SK As New List(Of String)
    Public NOD_ime_SK As New List(Of String)
    Public NOD_str_SKING_SK As New List(Of String)
    Public NOD_ROOT_SK As New List(Of String)
    Public NOD_LEVEL_SK As New List(Of String)

    'ODLUKE SA MENI STRIPA
    Public H_INTENZITET_OB_SK As Double
    Public H_PROTOK_KUC_PRIKJUCKA_SK As Double
    Public H_PROTOK_IND_PRIKJUCKA_SK As Double
    Public H_tude_vode_SK As Double
    Public H_SPEC_POTROSNJA_SK As Double
    Public H_GUSTOCA_ST_SK As Double
    Public H_spec_dot_tude_vode_SK As Double
    Public H_HRAPAVOST_SK As Double
    Public H_min_brzina_SK As Double
    Public H_max_brzina_SK As Double
    Public BR_PON_SK As Integer

    'OBORINSKA KANALIZACIJA

    Public VRSTA_PRORACUNA_OBORINSKA_SK As String = "RACIONALNA_METODA"

    Public OIBOVI_CIJEVI_1_SK As New List(Of String)

    Public LISTA_BROJEVA_SK As New List(Of String)
    Public LISTA_IMENA_SK As New List(Of String)
    Public LISTA_TIPA_SK As New List(Of String)
    Public LISTA_IMENA_SK_OKNA_SK As New List(Of String)
    Public LISTA_IMENA_SK_OKNA_SK_IMENA_SK As New List(Of String)

    ''' <summary>
    ''' Each constant is its degree name times π/180, rounded to ten decimals, so 270 × π/180 ≈
    ''' 4.7123889804. Because of the rounding, these values differ slightly from ones built from
    ''' Math.PI, and exact equality tests between the two can fail.
    ''' </summary>
    Public kut270_SK As Double = (4.7123889804)
    Public kut180_SK As Double = (3.1415926536)
    Public kut90_SK As Double = (1.5707963268)
    Public kut0_SK As Double = (0)
    Public kut45_SK As Double = (0.7853981634)
    Public kut360_SK As Double = (6.2831853072)
    Public kut225_SK As Double = (3.926990817)
    Public kut135_SK As Double = (2.3561944902)
    Public kut315_SK As Double = (5.4977871438)

End Module
