Option Strict Off
Option Explicit On

Partial Public Class ShzJigyoKazeiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzJigyoKazeiRow
        Inherits Global.System.Data.DataRow
        
        Public Property NJigyoKazei16C() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei16CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei16CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei16C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei16CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei16CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazei17A() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei17AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei17AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei17A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei17AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei17AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazei17C() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei17CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei17CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei17C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei17CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei17CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazei18A() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei18AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei18AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei18A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei18AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei18AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazei18B() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei18BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei18BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei18B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei18BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei18BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazei19A() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei19AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei19AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei19A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei19AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei19AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazei19B() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei19BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei19BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei19B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei19BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei19BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazei19C() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei19CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei19CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei19C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei19CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei19CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazei20A() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei20AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei20AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei20A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei20AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei20AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazei20B() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei20BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei20BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei20B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei20BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei20BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazei20C() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei20CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei20CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei20C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei20CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei20CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazei21A() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei21AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei21AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei21A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei21AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei21AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazei21B() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei21BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei21BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei21B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei21BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei21BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazei21C() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei21CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei21CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei21C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei21CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei21CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazei22A() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei22AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei22AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei22A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei22AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei22AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazei22B() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei22BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei22BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei22B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei22BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei22BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazei23A() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei23AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei23AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei23A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei23AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei23AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazei23B() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei23BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei23BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei23B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei23BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei23BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazei23C() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei23CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei23CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei23C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei23CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei23CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazei24A() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei24AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei24AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei24A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei24AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei24AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazei24B() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei24BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei24BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei24B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei24BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei24BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazeiName25() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazeiName25Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazeiName25Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazeiName25() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzJigyoKazei.JigyoKazeiName25Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazeiName25Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazei25A() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei25AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei25AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei25A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei25AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei25AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazei25B() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei25BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei25BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei25B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei25BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei25BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazei25C() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei25CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei25CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei25C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei25CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei25CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazeiName26() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazeiName26Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazeiName26Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazeiName26() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzJigyoKazei.JigyoKazeiName26Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazeiName26Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazei26A() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei26AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei26AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei26A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei26AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei26AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazei26B() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei26BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei26BColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
