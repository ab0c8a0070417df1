' Picks Standard or Extended; no member equals zero, the enum's default value.
Namespace Options
Friend Enum Mode
    Standard = 1
    Extended = 2
End Enum
End Namespace
