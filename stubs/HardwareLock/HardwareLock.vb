''' <summary>
''' Stand-in for the USB hardware lock's driver. The lock is a device these machines lack, so this
''' plain stand-in always answers that no lock is present. start asks it after each sign-in attempt.
''' </summary>
Public Module HardwareLock
    ''' <summary>
    ''' True when a hardware lock answers. No lock is present here, so it is always False.
    ''' </summary>
    Public Function Find() As Boolean
        Return False
    End Function
End Module
