Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005
Partial Public Class ShzCalcLogic
#Region "Shz10PerKazeiJigyo"
    Function Shz10PerKazeiJigyo(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        ' Without the worksheet table the dataset is returned as it came, and the limit check is
        ' skipped as well.
        If Not ds.Tables.Contains("T_Shz10PerKazeiJigyo") Then
            ' The same DataSet object comes back unchanged, so from the return value alone a
            ' caller cannot tell whether the calculation ran.
            Return ds
        End If
        ' Only the first row of the table is read and written, so the table must hold at least one
        ' row. With none, Rows(0) throws, and any further rows are left untouched.
        With ds.Tables("T_Shz10PerKazeiJigyo").Rows(0)
            'C列
            .Item("JigyoKazei1C") = ShzNullReplace.NDec(.Item("JigyoKazei1A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei1B"), False)
            .Item("JigyoKazei3C") = ShzNullReplace.NDec(.Item("JigyoKazei3A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei3B"), False)
            .Item("JigyoKazei8C") = ShzNullReplace.NDec(.Item("JigyoKazei8A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei8B"), False)
            .Item("JigyoKazei9C") = ShzNullReplace.NDec(.Item("JigyoKazei9A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei9B"), False)
            .Item("JigyoKazei10C") = ShzNullReplace.NDec(.Item("JigyoKazei10A"), False)
            .Item("JigyoKazei11C") = ShzNullReplace.NDec(.Item("JigyoKazei11A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei11B"), False)
            .Item("JigyoKazei12C") = ShzNullReplace.NDec(.Item("JigyoKazei12A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei12B"), False)
            .Item("JigyoKazei13C") = ShzNullReplace.NDec(.Item("JigyoKazei13A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei13B"), False)
            .Item("JigyoKazei14C") = ShzNullReplace.NDec(.Item("JigyoKazei14A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei14B"), False)
            ' Same rule as 10C: 16C is 16A as read, whatever 16B holds.
            .Item("JigyoKazei16C") = ShzNullReplace.NDec(.Item("JigyoKazei16A"), False)
            .Item("JigyoKazei17C") = ShzNullReplace.NDec(.Item("JigyoKazei17A"), False)
            .Item("JigyoKazei19C") = ShzNullReplace.NDec(.Item("JigyoKazei19A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei19B"), False)
            .Item("JigyoKazei20C") = ShzNullReplace.NDec(.Item("JigyoKazei20A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei20B"), False)
            .Item("JigyoKazei21C") = ShzNullReplace.NDec(.Item("JigyoKazei21A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei21B"), False)
            .Item("JigyoKazei23C") = ShzNullReplace.NDec(.Item("JigyoKazei23A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei23B"), False)
            .Item("JigyoKazei25C") = ShzNullReplace.NDec(.Item("JigyoKazei25A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei25B"), False)
            .Item("JigyoKazei26C") = ShzNullReplace.NDec(.Item("JigyoKazei26A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei26B"), False)
            .Item("JigyoKazei27C") = ShzNullReplace.NDec(.Item("JigyoKazei27A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei27B"), False)
            .Item("JigyoKazei28C") = ShzNullReplace.NDec(.Item("JigyoKazei28A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei28B"), False)
            .Item("JigyoKazei29C") = ShzNullReplace.NDec(.Item("JigyoKazei29A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei29B"), False)
            .Item("JigyoKazei30C") = ShzNullReplace.NDec(.Item("JigyoKazei30A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei30B"), False)
            .Item("JigyoKazei31C") = ShzNullReplace.NDec(.Item("JigyoKazei31A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei31B"), False)

            'B列
            .Item("JigyoKazei15B") = ShzNullReplace.NDec(.Item("JigyoKazei15A"), False)
            .Item("JigyoKazei18B") = ShzNullReplace.NDec(.Item("JigyoKazei18A"), False)
            .Item("JigyoKazei22B") = ShzNullReplace.NDec(.Item("JigyoKazei22A"), False)
            .Item("JigyoKazei24B") = ShzNullReplace.NDec(.Item("JigyoKazei24A"), False)

            'F列
            .Item("JigyoKazei1F") = ShzNullReplace.NDec(.Item("JigyoKazei1C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei1D"), False) - ShzNullReplace.NDec(.Item("JigyoKazei1E"), False)
            ' Each F value is its C value less D and E, and it reads the C written above, so the C
            ' block must run first. Example: 1A 1000 and 1B 300 give 1C 700; with 1D 200 and 1E
            ' 100, 1F is 400.
            .Item("JigyoKazei3F") = ShzNullReplace.NDec(.Item("JigyoKazei3C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei3D"), False) - ShzNullReplace.NDec(.Item("JigyoKazei3E"), False)
            ' F has no floor at zero. Example: 8C 100, 8D 80 and 8E 50 give 8F -30, and that
            ' negative value is carried into 32F and then into 34F.
            .Item("JigyoKazei8F") = ShzNullReplace.NDec(.Item("JigyoKazei8C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei8D"), False) - ShzNullReplace.NDec(.Item("JigyoKazei8E"), False)
            .Item("JigyoKazei9F") = ShzNullReplace.NDec(.Item("JigyoKazei9C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei9D"), False) - ShzNullReplace.NDec(.Item("JigyoKazei9E"), False)
            ' 10C was copied from 10A above, so 10F works out to 10A less 10D less 10E. The same
            ' holds for 16F and 17F.
            .Item("JigyoKazei10F") = ShzNullReplace.NDec(.Item("JigyoKazei10C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei10D"), False) - ShzNullReplace.NDec(.Item("JigyoKazei10E"), False)
            .Item("JigyoKazei11F") = ShzNullReplace.NDec(.Item("JigyoKazei11C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei11D"), False) - ShzNullReplace.NDec(.Item("JigyoKazei11E"), False)
            .Item("JigyoKazei12F") = ShzNullReplace.NDec(.Item("JigyoKazei12C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei12D"), False) - ShzNullReplace.NDec(.Item("JigyoKazei12E"), False)
            .Item("JigyoKazei13F") = ShzNullReplace.NDec(.Item("JigyoKazei13C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei13D"), False) - ShzNullReplace.NDec(.Item("JigyoKazei13E"), False)
            .Item("JigyoKazei14F") = ShzNullReplace.NDec(.Item("JigyoKazei14C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei14D"), False) - ShzNullReplace.NDec(.Item("JigyoKazei14E"), False)
            ' D and E are never written by this method. They are read as they stand in the row, so
            ' they must already hold the intended amounts before the call.
            .Item("JigyoKazei16F") = ShzNullReplace.NDec(.Item("JigyoKazei16C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei16D"), False) - ShzNullReplace.NDec(.Item("JigyoKazei16E"), False)
            .Item("JigyoKazei17F") = ShzNullReplace.NDec(.Item("JigyoKazei17C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei17D"), False) - ShzNullReplace.NDec(.Item("JigyoKazei17E"), False)
            .Item("JigyoKazei19F") = ShzNullReplace.NDec(.Item("JigyoKazei19C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei19D"), False) - ShzNullReplace.NDec(.Item("JigyoKazei19E"), False)
            .Item("JigyoKazei20F") = ShzNullReplace.NDec(.Item("JigyoKazei20C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei20D"), False) - ShzNullReplace.NDec(.Item("JigyoKazei20E"), False)
            .Item("JigyoKazei21F") = ShzNullReplace.NDec(.Item("JigyoKazei21C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei21D"), False) - ShzNullReplace.NDec(.Item("JigyoKazei21E"), False)
            .Item("JigyoKazei23F") = ShzNullReplace.NDec(.Item("JigyoKazei23C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei23D"), False) - ShzNullReplace.NDec(.Item("JigyoKazei23E"), False)
            .Item("JigyoKazei25F") = ShzNullReplace.NDec(.Item("JigyoKazei25C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei25D"), False) - ShzNullReplace.NDec(.Item("JigyoKazei25E"), False)
            .Item("JigyoKazei26F") = ShzNullReplace.NDec(.Item("JigyoKazei26C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei26D"), False) - ShzNullReplace.NDec(.Item("JigyoKazei26E"), False)
            .Item("JigyoKazei27F") = ShzNullReplace.NDec(.Item("JigyoKazei27C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei27D"), False) - ShzNullReplace.NDec(.Item("JigyoKazei27E"), False)
            .Item("JigyoKazei28F") = ShzNullReplace.NDec(.Item("JigyoKazei28C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei28D"), False) - ShzNullReplace.NDec(.Item("JigyoKazei28E"), False)
            .Item("JigyoKazei29F") = ShzNullReplace.NDec(.Item("JigyoKazei29C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei29D"), False) - ShzNullReplace.NDec(.Item("JigyoKazei29E"), False)
            .Item("JigyoKazei30F") = ShzNullReplace.NDec(.Item("JigyoKazei30C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei30D"), False) - ShzNullReplace.NDec(.Item("JigyoKazei30E"), False)
            ' After this line every F in the 32F set has been written, which the F subtotal below
            ' relies on.
            .Item("JigyoKazei31F") = ShzNullReplace.NDec(.Item("JigyoKazei31C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei31D"), False) - ShzNullReplace.NDec(.Item("JigyoKazei31E"), False)

            '4A〜7A
            .Item("JigyoKazei4A") = ShzNullReplace.NDec(.Item("JigyoKazei2A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei3A"), False)
            ' 6A reads the 4A just written, and 7A reads this 6A, so these three lines must keep
            ' their order. Example: 2A 500 plus 3A 200 gives 4A 700; less 5A 100 gives 6A 600; 1A
            ' 1000 less 6A gives 7A 400.
            .Item("JigyoKazei6A") = ShzNullReplace.NDec(.Item("JigyoKazei4A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei5A"), False)
            ' 7A feeds 33A, which subtracts 32A from it. Example: 7A 400 and 32A 150 give 33A 250,
            ' so 33A equals 1A less (2A plus 3A less 5A) less 32A.
            .Item("JigyoKazei7A") = ShzNullReplace.NDec(.Item("JigyoKazei1A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei6A"), False)

            '32A〜F
            .Item("JigyoKazei32A") = ShzNullReplace.NDec(.Item("JigyoKazei8A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei9A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei10A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei11A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei12A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei13A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei14A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei15A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei16A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei17A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei18A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei19A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei20A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei21A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei22A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei23A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei24A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei25A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei26A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei27A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei28A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei29A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei30A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei31A"), False)
            .Item("JigyoKazei32B") = ShzNullReplace.NDec(.Item("JigyoKazei8B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei9B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei11B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei12B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei13B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei14B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei15B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei18B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei19B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei20B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei21B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei22B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei23B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei24B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei25B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei26B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei27B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei28B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei29B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei30B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei31B"), False)
            .Item("JigyoKazei32C") = ShzNullReplace.NDec(.Item("JigyoKazei8C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei9C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei10C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei11C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei12C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei13C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei14C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei16C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei17C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei19C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei20C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei21C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei23C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei25C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei26C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei27C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei28C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei29C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei30C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei31C"), False)
            ' 32D and 32E add entered D and E values over the same lines as 32C, so these sums do
            ' not depend on the C and F blocks above.
            .Item("JigyoKazei32D") = ShzNullReplace.NDec(.Item("JigyoKazei8D"), False) + ShzNullReplace.NDec(.Item("JigyoKazei9D"), False) + ShzNullReplace.NDec(.Item("JigyoKazei10D"), False) + ShzNullReplace.NDec(.Item("JigyoKazei11D"), False) + ShzNullReplace.NDec(.Item("JigyoKazei12D"), False) + ShzNullReplace.NDec(.Item("JigyoKazei13D"), False) + ShzNullReplace.NDec(.Item("JigyoKazei14D"), False) + ShzNullReplace.NDec(.Item("JigyoKazei16D"), False) + ShzNullReplace.NDec(.Item("JigyoKazei17D"), False) + ShzNullReplace.NDec(.Item("JigyoKazei19D"), False) + ShzNullReplace.NDec(.Item("JigyoKazei20D"), False) + ShzNullReplace.NDec(.Item("JigyoKazei21D"), False) + ShzNullReplace.NDec(.Item("JigyoKazei23D"), False) + ShzNullReplace.NDec(.Item("JigyoKazei25D"), False) + ShzNullReplace.NDec(.Item("JigyoKazei26D"), False) + ShzNullReplace.NDec(.Item("JigyoKazei27D"), False) + ShzNullReplace.NDec(.Item("JigyoKazei28D"), False) + ShzNullReplace.NDec(.Item("JigyoKazei29D"), False) + ShzNullReplace.NDec(.Item("JigyoKazei30D"), False) + ShzNullReplace.NDec(.Item("JigyoKazei31D"), False)
            ' Because each F is its C less D and E, and 32F adds the same lines, 32F works out to
            ' 32C less 32D less 32E.
            .Item("JigyoKazei32E") = ShzNullReplace.NDec(.Item("JigyoKazei8E"), False) + ShzNullReplace.NDec(.Item("JigyoKazei9E"), False) + ShzNullReplace.NDec(.Item("JigyoKazei10E"), False) + ShzNullReplace.NDec(.Item("JigyoKazei11E"), False) + ShzNullReplace.NDec(.Item("JigyoKazei12E"), False) + ShzNullReplace.NDec(.Item("JigyoKazei13E"), False) + ShzNullReplace.NDec(.Item("JigyoKazei14E"), False) + ShzNullReplace.NDec(.Item("JigyoKazei16E"), False) + ShzNullReplace.NDec(.Item("JigyoKazei17E"), False) + ShzNullReplace.NDec(.Item("JigyoKazei19E"), False) + ShzNullReplace.NDec(.Item("JigyoKazei20E"), False) + ShzNullReplace.NDec(.Item("JigyoKazei21E"), False) + ShzNullReplace.NDec(.Item("JigyoKazei23E"), False) + ShzNullReplace.NDec(.Item("JigyoKazei25E"), False) + ShzNullReplace.NDec(.Item("JigyoKazei26E"), False) + ShzNullReplace.NDec(.Item("JigyoKazei27E"), False) + ShzNullReplace.NDec(.Item("JigyoKazei28E"), False) + ShzNullReplace.NDec(.Item("JigyoKazei29E"), False) + ShzNullReplace.NDec(.Item("JigyoKazei30E"), False) + ShzNullReplace.NDec(.Item("JigyoKazei31E"), False)
            ' 32C to 32F sum the same set of lines, 8 to 31 without 15, 18, 22 and 24. They read
            ' the F values computed above, so this block must follow the F block.
            .Item("JigyoKazei32F") = ShzNullReplace.NDec(.Item("JigyoKazei8F"), False) + ShzNullReplace.NDec(.Item("JigyoKazei9F"), False) + ShzNullReplace.NDec(.Item("JigyoKazei10F"), False) + ShzNullReplace.NDec(.Item("JigyoKazei11F"), False) + ShzNullReplace.NDec(.Item("JigyoKazei12F"), False) + ShzNullReplace.NDec(.Item("JigyoKazei13F"), False) + ShzNullReplace.NDec(.Item("JigyoKazei14F"), False) + ShzNullReplace.NDec(.Item("JigyoKazei16F"), False) + ShzNullReplace.NDec(.Item("JigyoKazei17F"), False) + ShzNullReplace.NDec(.Item("JigyoKazei19F"), False) + ShzNullReplace.NDec(.Item("JigyoKazei20F"), False) + ShzNullReplace.NDec(.Item("JigyoKazei21F"), False) + ShzNullReplace.NDec(.Item("JigyoKazei23F"), False) + ShzNullReplace.NDec(.Item("JigyoKazei25F"), False) + ShzNullReplace.NDec(.Item("JigyoKazei26F"), False) + ShzNullReplace.NDec(.Item("JigyoKazei27F"), False) + ShzNullReplace.NDec(.Item("JigyoKazei28F"), False) + ShzNullReplace.NDec(.Item("JigyoKazei29F"), False) + ShzNullReplace.NDec(.Item("JigyoKazei30F"), False) + ShzNullReplace.NDec(.Item("JigyoKazei31F"), False)

            '33A
            .Item("JigyoKazei33A") = ShzNullReplace.NDec(.Item("JigyoKazei7A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei32A"), False)

            '34A、C、D、E、F
            .Item("JigyoKazei34A") = ShzNullReplace.NDec(.Item("JigyoKazei3A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei32A"), False)
            .Item("JigyoKazei34C") = ShzNullReplace.NDec(.Item("JigyoKazei3C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei32C"), False)
            .Item("JigyoKazei34D") = ShzNullReplace.NDec(.Item("JigyoKazei3D"), False) + ShzNullReplace.NDec(.Item("JigyoKazei32D"), False)
            .Item("JigyoKazei34E") = ShzNullReplace.NDec(.Item("JigyoKazei3E"), False) + ShzNullReplace.NDec(.Item("JigyoKazei32E"), False)
            ' By the same reasoning as 32F, 34F equals 34C less 34D less 34E. It can be negative
            ' if the deductions exceed the amounts.
            .Item("JigyoKazei34F") = ShzNullReplace.NDec(.Item("JigyoKazei3F"), False) + ShzNullReplace.NDec(.Item("JigyoKazei32F"), False)

        End With
        ' This runs after every derived value is written, so the computed differences and totals
        ' are range-checked as well as the entered amounts. The bounds are plus and minus
        ' 99,999,999,999,999. The returned dataset replaces ds, so the caller gets whatever the
        ' check hands back.
        ds = DatasetLimitCheck(ds, "T_Shz10PerKazeiJigyo", 99999999999999D, -99999999999999D)
        ' What is returned is the object handed back by DatasetLimitCheck, not necessarily the ds
        ' that was passed in.
        Return ds
    End Function

#End Region
End Class
