' Declares two enumerations: three import modes, and the picture categories SpeciesClassification
' maps bird orders to, with OTHERS last.
Imports System
Public Enum ImportType
    [Append]
    Replace
    Merge
End Enum

Public Enum BirdPicture
    ABI
    AMATSUBAME
    KAITSUBURI
    GANKAMO
    KIJI
    KITSUTSUKI
    KOUNOTORI
    SUZUME
    CHIDORI
    TSURU
    HATO
    FUKUROU
    BUPPOUSOU
    PELICAN
    HOTOTOGISU
    MIZUNAGIDORI
    YOTAKA
    WASHITAKA
    FLAMINGO
    TROGON
    OTHERS
End Enum
