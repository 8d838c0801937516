''' <summary>
''' Keeps 90 Integer values that are visible across the whole program, as auto-implemented
''' properties in a module. A module's members are implicitly Shared, so there is one copy of each
''' value for the whole application, not one per form or object. Any code in the project can read or
''' set them by bare name without qualifying them with SharedValues. A value written from one place
''' is the value every later reader sees, until it is overwritten. Each value starts at 0 until it
''' is first set. Nothing here checks ranges or the order of writes, so callers must agree on what
''' each value means.
''' </summary>
Module SharedValues
    Public Property SharedValue01 As Integer
    Public Property SharedValue02 As Integer
    Public Property SharedValue03 As Integer
    Public Property SharedValue04 As Integer
    Public Property SharedValue05 As Integer
    Public Property SharedValue06 As Integer
    Public Property SharedValue07 As Integer
    Public Property SharedValue08 As Integer
    Public Property SharedValue09 As Integer
    Public Property SharedValue10 As Integer
    Public Property SharedValue11 As Integer
    Public Property SharedValue12 As Integer
    Public Property SharedValue13 As Integer
    Public Property SharedValue14 As Integer
    Public Property SharedValue15 As Integer
    Public Property SharedValue16 As Integer
    Public Property SharedValue17 As Integer
    Public Property SharedValue18 As Integer
    Public Property SharedValue19 As Integer
    Public Property SharedValue20 As Integer
    Public Property SharedValue21 As Integer
    Public Property SharedValue22 As Integer
    Public Property SharedValue23 As Integer
    Public Property SharedValue24 As Integer
    Public Property SharedValue25 As Integer
    Public Property SharedValue26 As Integer
    Public Property SharedValue27 As Integer
    Public Property SharedValue28 As Integer
    Public Property SharedValue29 As Integer
    Public Property SharedValue30 As Integer
    Public Property SharedValue31 As Integer
    Public Property SharedValue32 As Integer
    Public Property SharedValue33 As Integer
    Public Property SharedValue34 As Integer
    Public Property SharedValue35 As Integer
    Public Property SharedValue36 As Integer
    Public Property SharedValue37 As Integer
    Public Property SharedValue38 As Integer
    Public Property SharedValue39 As Integer
    Public Property SharedValue40 As Integer
    Public Property SharedValue41 As Integer
    Public Property SharedValue42 As Integer
    Public Property SharedValue43 As Integer
    Public Property SharedValue44 As Integer
    Public Property SharedValue45 As Integer
    Public Property SharedValue46 As Integer
    Public Property SharedValue47 As Integer
    Public Property SharedValue48 As Integer
    Public Property SharedValue49 As Integer
    Public Property SharedValue50 As Integer
    Public Property SharedValue51 As Integer
    Public Property SharedValue52 As Integer
    Public Property SharedValue53 As Integer
    Public Property SharedValue54 As Integer
    Public Property SharedValue55 As Integer
    Public Property SharedValue56 As Integer
    Public Property SharedValue57 As Integer
    Public Property SharedValue58 As Integer
    Public Property SharedValue59 As Integer
    Public Property SharedValue60 As Integer
    Public Property SharedValue61 As Integer
    Public Property SharedValue62 As Integer
    Public Property SharedValue63 As Integer
    Public Property SharedValue64 As Integer
    Public Property SharedValue65 As Integer
    Public Property SharedValue66 As Integer
    Public Property SharedValue67 As Integer
    Public Property SharedValue68 As Integer
    Public Property SharedValue69 As Integer
    Public Property SharedValue70 As Integer
    Public Property SharedValue71 As Integer
    Public Property SharedValue72 As Integer
    Public Property SharedValue73 As Integer
    Public Property SharedValue74 As Integer
    Public Property SharedValue75 As Integer
    Public Property SharedValue76 As Integer
    Public Property SharedValue77 As Integer
    Public Property SharedValue78 As Integer
    Public Property SharedValue79 As Integer
    Public Property SharedValue80 As Integer
    Public Property SharedValue81 As Integer
    Public Property SharedValue82 As Integer
    Public Property SharedValue83 As Integer
    Public Property SharedValue84 As Integer
    Public Property SharedValue85 As Integer
    Public Property SharedValue86 As Integer
    Public Property SharedValue87 As Integer
    Public Property SharedValue88 As Integer
    Public Property SharedValue89 As Integer
    Public Property SharedValue90 As Integer
End Module
