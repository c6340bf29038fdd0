''' <summary>
''' The exports of the board's driver DLL, P100X.dll, in the form that Form1 calls them.
''' </summary>
Public Module P100X

    ''' <summary>
    ''' ByRef passes the address of a 16-bit variable, which the DLL fills with the board count. The
    ''' call's own result comes back as the Short return value.
    ''' </summary>
    Public Declare Function P100X_DriverInit Lib "P100X.dll" (ByRef wTotalBoard As Short) As Short
    Public Declare Sub P100X_DriverClose Lib "P100X.dll" ()
    Public Declare Function P100X_ActiveBoard Lib "P100X.dll" (ByVal wBoardNo As Short) As Short
    ''' <summary>
    ''' All three address spaces of the chosen board come back through ByRef arguments. Only the
    ''' board number goes in by value.
    ''' </summary>
    Public Declare Function P100X_GetConfigAddressSpace Lib "P100X.dll" (ByVal wBoardNo As Short, ByRef wTimer As Short, ByRef wDio As Short, ByRef wAd As Short) As Short
    Public Declare Function P100X_GetDllVersion Lib "P100X.dll" () As Short
    Public Declare Function P100X_GetDriverVersion Lib "P100X.dll" (ByRef wDriverVersion As Short) As Short
    Public Declare Function P100X_ShortSub Lib "P100X.dll" (ByVal nA As Short, ByVal nB As Short) As Short
    ''' <summary>
    ''' Single is passed and returned by value as a 32-bit float. This keeps the fraction that
    ''' ShortSub drops.
    ''' </summary>
    Public Declare Function P100X_FloatSub Lib "P100X.dll" (ByVal fA As Single, ByVal fB As Single) As Single

End Module
