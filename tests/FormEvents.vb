Imports System.Reflection

' Mono's Windows Forms is not safe for forms on two threads at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Raises a control's events the way Windows Forms does, through its protected On... methods.
''' </summary>
Module FormEvents

    Sub Raise(target As Object, onMethod As String, e As EventArgs)
        target.GetType().GetMethod(onMethod, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {e})
    End Sub

    Sub Tick(timer As Timer)
        Raise(timer, "OnTick", EventArgs.Empty)
    End Sub

    ''' <summary>Runs enemy car 2 past the bottom of the window n times, scoring a point each time.</summary>
    Sub PassEnemies(race As DwarfFortressInst.GameRace, n As Integer)
        For i As Integer = 1 To n
            race.carenemy2.Top = race.Height
            Tick(race.carenemy2_mover)
        Next
    End Sub

End Module
