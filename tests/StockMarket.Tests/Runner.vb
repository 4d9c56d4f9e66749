' Runs every public Sub of the classes whose names end in "Tests", one at a time on this one
' (UI) thread, and prints "N passed, N failed". Arguments, if any, keep only the tests whose
' "Class.Method" name contains one of them; "--child Name" runs the scenario of that name (a Friend Shared Sub).
Imports System.Reflection

Module Runner
    <STAThread>
    Function Main(args As String()) As Integer
        If args.Length = 2 AndAlso args(0) = "--child" Then
            ' A scenario that should end the program: reaching the line after it means it did not.
            Pump(0)
            GetType(Runner).Assembly.GetTypes().Select(Function(t) t.GetMethod(args(1), BindingFlags.NonPublic Or BindingFlags.Static)).First(Function(m) m IsNot Nothing).Invoke(Nothing, Nothing)
            Console.WriteLine("still running")
            Return 3
        End If
        Dim passed As Integer = 0, failed As Integer = 0
        Pump(0)
        For Each t As Type In GetType(Runner).Assembly.GetTypes().Where(Function(x) x.Name.EndsWith("Tests")).OrderBy(Function(x) x.Name)
            For Each m As MethodInfo In t.GetMethods(BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.DeclaredOnly).OrderBy(Function(x) x.MetadataToken)
                Dim name As String = t.Name & "." & m.Name
                If args.Length > 0 AndAlso Not args.Any(Function(a) name.Contains(a)) Then Continue For
                Try
                    m.Invoke(Activator.CreateInstance(t), Nothing)
                    passed += 1
                    Console.WriteLine("PASS " & name)
                Catch ex As TargetInvocationException
                    failed += 1
                    Console.WriteLine("FAIL " & name & ": " & ex.InnerException.ToString())
                Finally
                    UI.CloseAll()
                End Try
            Next
        Next
        Console.WriteLine(passed & " passed, " & failed & " failed")
        Return If(failed = 0, 0, 1)
    End Function
End Module
