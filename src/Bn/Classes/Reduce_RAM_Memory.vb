Namespace Bn.Classes

    ''' <summary>Called by the forms on Activated/Deactivate: frees unused memory.</summary>
    Public Module Reduce_RAM_Memory

        Public Sub SaveMemory()
            GC.Collect()
            GC.WaitForPendingFinalizers()
        End Sub

    End Module

End Namespace
