''' <summary>
''' Main assigns values to the shared inputs and appends three ratios to ODNOS_Q_SK, then prints
''' them alongside VRSTA_PRORACUNA_OBORINSKA_SK and kut90_SK, which it reads without changing.
''' </summary>
Module Program

    Sub Main()
        H_BROJ_STANOVNIKA_SK = 1200
        H_SPEC_POTROSNJA_SK = 150
        GLOBAL_DN_SK = "DN300"
        ODNOS_Q_SK.AddRange({0.1, 0.5, 1.0})
        Console.WriteLine("Broj stanovnika: " & H_BROJ_STANOVNIKA_SK)
        Console.WriteLine("Specificna potrosnja: " & H_SPEC_POTROSNJA_SK)
        Console.WriteLine("Profil: " & GLOBAL_DN_SK)
        Console.WriteLine("Odnos Q: " & String.Join(", ", ODNOS_Q_SK))
        Console.WriteLine("Oborinska: " & VRSTA_PRORACUNA_OBORINSKA_SK)
        Console.WriteLine("kut90_SK: " & kut90_SK)
    End Sub

End Module
