''' <summary>
''' A Module's members are shared, so there is one copy for the whole program: every form reads and
''' writes the same values, and they keep their contents from one quote to the next unless
''' reassigned.
''' </summary>
Module karnisz

    ''' <summary>
    ''' Until assigned, a String field holds Nothing, not an empty string.
    ''' </summary>
    Public moduł As String
    ''' <summary>
    ''' Prices and amounts are kept as Decimal so that sums of money avoid binary floating-point
    ''' rounding. Unset Decimal fields start at 0.
    ''' </summary>
    Public ł As Decimal

    'ceny ogólne
    Public cena_zestawu, końcówka_1_cena, końcówka_2_cena, końcówka_3_cena As Decimal
    Public końcówka_1, końcówka_2, końcówka_3, kod1, kod2, kod3 As String

    'uchwyt - typ (poj/pod), średnica, średnica uchwytu, rodzaj (bezp/kr), kolor, kolekcja
    Public uchwyt_typ As String
    Public średnica, średnica_uchwyt, uchwyt_rodzaj, kolor, kolekcja As String

    'kółko - bieg 1, bieg 2, średnica 1, średnica 2
    Public kółko, bieg_1, bieg_2, fi_1, fi_2 As String

    'uchwty - opis, długość
    Public uchwyt_opis, uchwyt_dł As String

    'dane do druku
    Public dane_do_druku1, dane_do_druku2, dane_do_druku3, dane_do_druku4, dane_do_druku5 As String

    'cena za sztukę - uchwyt poj fi 12-16, uchwyt poj fi 20-30, uchwyt bezp no limit
    'cena za sztukę - uchwyt pod fi 12x12-16, uchwyt pod fi 20-30, uchwyt pod bezp no limit
    'quadro
    Public cena_uchwyt_poj_12_16, cena_uchwyt_poj_20_30, cena_uchwyt_poj_bezpośredni As Decimal
    Public cena_uchwyt_pod_12x12_16x16, cena_uchwyt_pod_20x20_30x20_30x30, cena_uchwyt_pod_bezpośredni As Decimal
    Public cena_uchwyt_poj_quadro, cena_uchwyt_pod_quadro As Decimal

    'cena za sztukę - kółka formowane
    'quadro
    Public cena_kółko_fi_25, cena_kółko_fi_30, cena_kółko_fi_35, cena_kółko_fi_45, cena_kółko_quadro As Decimal

    ' za sztukę - końcówki (ślizg dół/żabka góra) oraz cena agrafki
    Public cena_ślizg, cena_żabka, cena_żabka_t30_q, cena_agrafka As Decimal

    'za sztukę - szyna, łącznik do szyny
    Public cena_szyna, cena_łącznik_szyny As Decimal

    'za mb - rura
    Public cena_rura_12, cena_rura_16, cena_rura_20, cena_rura_30, cena_rura_ryflowana_20, cena_rura_ryflowana_30, cena_rura_quadro, cena_łącznik_rury As Decimal
    'za mb - szyna i rura gięte
    Public cena_szyna_gięta, cena_rura_12_gięta, cena_rura_gięta_20, cena_rura_16_gięta, cena_rura_20_gięta, cena_rura_30_gięta, cena_rura_ryflowana_20_gięta, cena_rura_ryflowana_30_gięta As Decimal

    'za sztukę - modern uchwyt poj 40, uchwyt poj 80, uchwyt pod 40, uchwyt pod 80
    Public cena_modern_uchwyt_40_poj, cena_modern_uchwyt_80_poj As Decimal
    Public cena_modern_uchwyt_40_pod, cena_modern_uchwyt_80_pod As Decimal
    'za sztukę - uchwyt rolety rzymskiej, zaczep rolety zwijanej
    Public uchwyt_rolety_rzymskiej, zaczep_rolety_zwijanej As Decimal
    'za sztukę - modern uchwyt uniwersalny ścienny, modern uchwyt uniwersalny sufitowy, modern łącznik profilu prosty 40, modern łącznik profilu 80
    Public cena_modern_uchwyt_uniwersalny_ścienny, cena_modern_uchwyt_uniwersalny_sufitowy, cena_modern_łącznik_profilu_prosty_40, cena_modern_łącznik_profilu_prosty_80 As Decimal
    'za sztukę - modern żabka, modern zaczep rolety zawijanej, modern zaczep zamknięty, modern uchwyt rolety rzymskiej, modern agrafka, modern ślimak plus zaczep, modern zawiesie proste, modern kółko
    Public cena_modern_żabka, cena_modern_zaczep_rolety_zwijanej, cena_modern_zaczep_zamknięty, cena_modern_uchwyt_rolety_rzymskiej, cena_modern_agrafka, cena_modern_ślimak_plus_zaczep, cena_modern_zawiesie_proste, cena_modern_40_kółko As Decimal
    'za sztukę - modern system sznur górny aluminiowy z napinaczem, modern system sznur z tworzywa+napinacz
    Public cena_system_sznurkowy_z_napinaczem_aluminiowym, cena_system_sznurkowy_z_napinaczem_z_tworzywa As Decimal
    'za mb - modern łańcuszek koralikowy
    Public cena_łańcuszek_koralikowy As Decimal
    'za mb - cena modern 40, cena modern 80
    Public cena_modern_40, cena_modern_80 As Decimal
    'za mb - profil modelujący górny, profil modelujący dolny
    Public profil_modelujący_górny, profil_modelujący_dolny As Decimal
    'koszt wybranego uchwytu
    Public cena_wybranego_uchwytu As Decimal
    'ilość uchwytów - tekst
    Public ilość_uchwytów, uchwyt_text, ilość_łączników, ilość_ślizgów As String
    'ilość szyny, rury mb
    Public szyna_mb, rura_20_mb, ściana_japońska, modern_text, kółko_txt As String
    'ilość rur tekst
    Public rura_ilość_text As String
    'sznurki
    Public sznurkowy_text, sznurkowy1_rodzaj, sznurkowy2_rodzaj, sznurkowy3_rodzaj As String
    ''' <summary>
    ''' Quantities are Decimal, not whole numbers, so fractional amounts can be stored. Each starts
    ''' at 0 until assigned.
    ''' </summary>
    Public sznurkowy1_ilość, sznurkowy2_ilość, sznurkowy3_ilość, sznurkowy1_cena, sznurkowy2_cena, sznurkowy3_cena As Decimal
    Public sznurkowy_ilość_suma, sznurkowy_cena As Decimal
    'cena
    Public instrukcja, zapięcie_modern As Decimal
    ''' <summary>
    ''' A Byte holds only 0 to 255. With Visual Basic's default overflow checking, assigning a
    ''' negative or larger value throws an OverflowException.
    ''' </summary>
    Public a, b, gięcie As Byte
    Public uchwyt As String
End Module
