' Looks up the text of a verse in a numbered translation from embedded .NET resources, keyed by
' chapter and verse. GetMealStr maps an ID to its own resource type, builds a fresh
' ResourceManager for it in the thread-static resMeal field, and reads the key "chapter.verse".
' IDs above 200 go to Get2MealStr, which reads one shared table with the ID at the front of the
' key. GetMealOwner reads the name for an ID from the resources tied to this class. No call
' depends on an earlier one, because each path assigns resMeal before it reads it.
Imports System.Resources
Imports Microsoft.VisualBasic

''' <summary>
''' All members are Shared, so the class keeps no instance state.
''' </summary>
Public Class Mealler
    ''' <summary>
    ''' Values 1 to 31 and 101 to 117 match the Select cases in GetMealStr one for one, so casting a
    ''' member to Integer gives the ID that function expects. Arabca and TurkceOkunus have no case
    ''' there, so GetMealStr returns Nothing for them.
    ''' </summary>
    Public Enum MealSahipleri As Integer

        Arabca = -1
        TurkceOkunus = 0

        imam_iskender_ali = 1
        diyanet = 2
        abdulbaki_golpinarli = 3
        adem_ugur = 4
        ahmed_hulusi = 5
        ahmet_tekin = 6
        ahmet_varol = 7
        ali_bulac = 8
        ali_fikri_yavuz = 9
        bekir_sadak = 10
        celal_yildirim = 11
        diyanet_isleri_eski = 12
        diyanet_vakfi = 13
        edip_yuksel = 14
        elmalili_orjinal = 15
        elmalili_sade_1 = 16
        elmalili_sade_2 = 17
        fizilal_il_kuran = 18
        gultekin_onan = 19
        hasan_basri_cantay = 20
        hayrat_nesriyat = 21
        ibni_kesir = 22
        muhammed_esed = 23
        omer_nasuhi_bilmen = 24
        omer_ongut = 25
        saban_piris = 26
        suat_yildirim = 27
        suleyman_ates = 28
        tefhim_ul_kuran = 29
        umit_simsek = 30
        yasar_nuri_ozturk = 31

        abdullah_aydin = 101
        ahmet_davudoglu = 102
        ali_arslan = 103
        arif_pamuk = 104
        ayntabi_mehmet_efendi = 105
        bahaeddin_saglam = 106
        diyanet_vakfi_1993 = 107
        hasan_tahsin_feyizli = 108
        huseyin_atay__yasar_kutluay = 109
        huseyin_kaleli = 110
        ismail_mutlu_saban_dogen = 111
        mustafa_islamoglu = 112
        nedim_yilmaz = 113
        omer_riza_dogrul = 114
        talat_kocyigit = 115
        ziya_kazici__necip_taylan = 116
        bir_heyet = 117
    End Enum

    ''' <summary>
    ''' Every public function here replaces this field before reading from it. No manager survives
    ''' from one call to the next by design, and each thread has its own.
    ''' </summary>
    <ThreadStatic> Shared resMeal As System.Resources.ResourceManager

    ''' <summary>
    ''' These counts equal the sizes of the ID ranges 1 to 31 and 101 to 117. The lookups below
    ''' never read them, so changing a value does not change which IDs resolve.
    ''' </summary>
    Public Shared TamMeallerSayisi As Integer = 31
    Public Shared HidayetIlaveMeallerSayisi As Integer = 17
    Public Shared IkiHidayetAyetiEkMeallerSayisi As Integer = 17

    ''' <summary>
    ''' Returns the verse text in one of three ways: an ID above 200 is sent to the shared table, a
    ''' listed ID reads its own table, and any other ID returns Nothing early. sureNo and ayetNo are
    ''' not range-checked, and a pair with no entry also gives Nothing.
    ''' </summary>
    Public Shared Function GetMealStr(ByVal mealID As Integer, ByVal sureNo As Integer, ByVal ayetNo As Integer) As String
        ' The test is strict, so 200 itself falls through to Case Else and returns Nothing, while
        ' 201 is the first ID sent on.
        If mealID > 200 Then
            Return Get2MealStr(mealID, sureNo, ayetNo)
        End If

        ' ResourceManager takes the full name of the type passed in as its base name and looks in
        ' that type's assembly. Renaming or moving one of these types therefore changes where its
        ' lookup happens.
        Select Case mealID
            Case 1
                resMeal = New System.Resources.ResourceManager(GetType(meal___imam_iskender_ali_mihr))
            Case 2
                resMeal = New System.Resources.ResourceManager(GetType(meal_diyanet_isleri))
            Case 3
                resMeal = New System.Resources.ResourceManager(GetType(meal_abdulbaki_golpinarli))
            Case 4
                resMeal = New System.Resources.ResourceManager(GetType(meal_adem_ugur))
            Case 5
                resMeal = New System.Resources.ResourceManager(GetType(meal_ahmed_hulusi))
            Case 6
                resMeal = New System.Resources.ResourceManager(GetType(meal_ahmet_tekin))
            Case 7
                resMeal = New System.Resources.ResourceManager(GetType(meal_ahmet_varol))
            Case 8
                resMeal = New System.Resources.ResourceManager(GetType(meal_ali_bulac))
            Case 9
                resMeal = New System.Resources.ResourceManager(GetType(meal_ali_fikri_yavuz))
            Case 10
                resMeal = New System.Resources.ResourceManager(GetType(meal_bekir_sadak))
            Case 11
                resMeal = New System.Resources.ResourceManager(GetType(meal_celal_yildirim))
            Case 12
                resMeal = New System.Resources.ResourceManager(GetType(meal_diyanet_eski))
            Case 13
                resMeal = New System.Resources.ResourceManager(GetType(meal_diyanet_vakfi))
            Case 14
                resMeal = New System.Resources.ResourceManager(GetType(meal_edip_yuksel))
            Case 15
                resMeal = New System.Resources.ResourceManager(GetType(meal_elmalili_orjinal))
            Case 16
                resMeal = New System.Resources.ResourceManager(GetType(meal_elmalili_sade_1))
            Case 17
                resMeal = New System.Resources.ResourceManager(GetType(meal_elmalili_sade_2))
            Case 18
                resMeal = New System.Resources.ResourceManager(GetType(meal_fizilal_il_kuran))
            Case 19
                resMeal = New System.Resources.ResourceManager(GetType(meal_gultekin_onan))
            Case 20
                resMeal = New System.Resources.ResourceManager(GetType(meal_hasan_basri_cantay))
            Case 21
                resMeal = New System.Resources.ResourceManager(GetType(meal_hayrat_nesriyat))
            Case 22
                resMeal = New System.Resources.ResourceManager(GetType(meal_ibni_kesir))
            Case 23
                resMeal = New System.Resources.ResourceManager(GetType(meal_muhammed_esed))
            Case 24
                resMeal = New System.Resources.ResourceManager(GetType(meal_omer_nasuhi_bilmen))
            Case 25
                resMeal = New System.Resources.ResourceManager(GetType(meal_omer_ongut))
            Case 26
                resMeal = New System.Resources.ResourceManager(GetType(meal_saban_piris))
            Case 27
                resMeal = New System.Resources.ResourceManager(GetType(meal_suat_yildirim))
            Case 28
                resMeal = New System.Resources.ResourceManager(GetType(meal_suleyman_ates))
            Case 29
                resMeal = New System.Resources.ResourceManager(GetType(meal_tefhim_ul_kuran))
            Case 30
                resMeal = New System.Resources.ResourceManager(GetType(meal_umit_simsek))
            Case 31
                resMeal = New System.Resources.ResourceManager(GetType(meal_yasar_nuri_ozturk))

            ' The second range starts at 101, so IDs 32 to 100 have no table.
            Case 101
                resMeal = New System.Resources.ResourceManager(GetType(meal__abdullah_aydin))
            Case 102
                resMeal = New System.Resources.ResourceManager(GetType(meal__ahmet_davudoglu))
            Case 103
                resMeal = New System.Resources.ResourceManager(GetType(meal__ali_arslan))
            Case 104
                resMeal = New System.Resources.ResourceManager(GetType(meal__arif_pamuk))
            Case 105
                resMeal = New System.Resources.ResourceManager(GetType(meal__ayntabi_mehmet_efendi))
            Case 106
                resMeal = New System.Resources.ResourceManager(GetType(meal__bahaeddin_saglam))
            Case 107
                resMeal = New System.Resources.ResourceManager(GetType(meal__diyanet_vakfi_1993))
            Case 108
                resMeal = New System.Resources.ResourceManager(GetType(meal__hasan_tahsin_feyizli))
            Case 109
                resMeal = New System.Resources.ResourceManager(GetType(meal__huseyin_atay__yasar_kutluay))
            Case 110
                resMeal = New System.Resources.ResourceManager(GetType(meal__huseyin_kaleli))
            Case 111
                resMeal = New System.Resources.ResourceManager(GetType(meal__ismail_mutlu__saban_dogen))
            Case 112
                resMeal = New System.Resources.ResourceManager(GetType(meal__mustafa_islamoglu))
            Case 113
                resMeal = New System.Resources.ResourceManager(GetType(meal__nedim_yilmaz))
            Case 114
                resMeal = New System.Resources.ResourceManager(GetType(meal__omer_riza_dogrul))
            Case 115
                resMeal = New System.Resources.ResourceManager(GetType(meal__talat_kocyigit))
            Case 116
                resMeal = New System.Resources.ResourceManager(GetType(meal__ziya_kazici__necip_taylan))
            Case 117
                resMeal = New System.Resources.ResourceManager(GetType(meal__bir_heyet))

            ' Returning here means resMeal is never read while it still holds whatever an earlier
            ' call on this thread left in it.
            Case Else
                Return Nothing
        End Select
        ' The key is "chapter.verse". For example, chapter 2, verse 255 gives "2.255". Only the
        ' IDs listed in the Select assign resMeal before this read. Arabca (-1), TurkceOkunus
        ' (0) and the other IDs without a table read Nothing, as an absent key does.
        Return (resMeal.GetString(sureNo & "." & ayetNo))

    End Function

    ''' <summary>
    ''' Serves IDs above 200 from one combined table whose keys put the ID first: ID 201, chapter 2,
    ''' verse 255 reads "201.2.255". It is public and checks nothing, so a direct call with a low ID
    ''' looks for a key such as "5.2.255" in the same table.
    ''' </summary>
    Public Shared Function Get2MealStr(ByVal mealID As Integer, ByVal sureNo As Integer, ByVal ayetNo As Integer) As String
        resMeal = New System.Resources.ResourceManager(GetType(meal__diger))
        Return (resMeal.GetString(mealID & "." & sureNo & "." & ayetNo))
    End Function

    ''' <summary>
    ''' Reads the name for an ID from the resources bound to Mealler itself, under keys of the form
    ''' "meal.N": ID 5 reads "meal.5" and Arabca reads "meal.-1". Every ID, including those above
    ''' 200, uses the same pattern, and a missing key gives Nothing.
    ''' </summary>
    Public Shared Function GetMealOwner(ByVal mealID As Integer) As String
        resMeal = New System.Resources.ResourceManager(GetType(Mealler))
        Return (resMeal.GetString("meal." & mealID))

    End Function

End Class
