''' <summary>
''' The module's entry class: the host program creates it (New clsBojo, or DllRef("elveNix.dll", "clsBojo", {}))
''' and calls one Show method per screen with the signed-in user's record.
''' </summary>
Partial Public Class clsBojo

End Class
