''' <summary>
''' Values start at 1, so an unset variable's zero matches no member.
''' </summary>
Public Enum SMSSendingMethods
    Modem = 1
    SMSBan = 2
    Panel = 3
End Enum

Public Enum PersonListScheme
    DefaultScheme = 1
    RecMoneyScheme = 2
    CustomScheme = 9
End Enum
