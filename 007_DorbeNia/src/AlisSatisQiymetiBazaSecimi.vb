''' <summary>
''' AlisQiymeti is zero, so it is the default when no choice is set.
''' </summary>
Public Enum AlisSatisQiymetiBazaSecimi

    AlisQiymeti = 0

    EndirimliAlisQiymeti = 1

End Enum
