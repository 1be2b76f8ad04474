' Holds one block of consecutive device registers as Config words starting at Addr and moves it
' through ReadWriteData, whose read result lands in InData. Each word keeps ModValue, the value
' last read, beside IndataValue, the value edited or stored. ReadConfig aligns both values and
' ReadModValue refreshes only ModValue. WriteConfig sends just the words whose two values differ,
' and InitValue turns the defaults into such pending edits.
Imports NorleNix.Common

Public Class BigConfig
    Private _Addr As UInteger
    Private _Name As String
    Private _ReadValue As Boolean
    Private _ConfigList As New List(Of Config)

    Public Property Addr() As UInteger
        Get
            Return _Addr
        End Get

        Set(ByVal value As UInteger)
            _Addr = value
        End Set
    End Property
    ''' <summary>
    ''' 组名称
    ''' </summary>
    Public Property Name() As String
        Get
            Return _Name
        End Get

        Set(ByVal value As String)
            _Name = value
        End Set
    End Property

    Public Property IfRWValue() As Boolean
        Get
            Return _ReadValue
        End Get
        Set(ByVal value As Boolean)
            _ReadValue = value
        End Set
    End Property

    Public Property ConfigList() As List(Of Config)
        Get
            Return _ConfigList
        End Get

        Set(ByVal value As List(Of Config))
            _ConfigList = value
        End Set
    End Property

    ''' <summary>
    ''' 大配置初始化函数
    ''' </summary>
    ''' <param name="InitValue">小配置初始值数组</param>
    ''' <param name="BigConfigAddr">大配置首地址</param>
    ''' <param name="ConfigNum">大配置包含字数</param>
    ''' <param name="_Name">大配置名字</param>
    Public Sub New(ByVal InitValue() As UInt16, ByVal BigConfigAddr As UInteger, ByVal ConfigNum As Int16, ByVal _Name As String)
        ' InitValue must hold at least ConfigNum words. Addresses run on from BigConfigAddr, so
        ' 1000 with ConfigNum 3 gives words 1000, 1001 and 1002, each starting with all three
        ' values equal and so nothing pending.
        Dim tmpConfig As Config
        Addr = BigConfigAddr
        Name = _Name
        For i As Integer = 0 To ConfigNum - 1

            tmpConfig = New Config
            With tmpConfig
                .InitValue = InitValue(i)
                .IndataValue = InitValue(i)
                .ModValue = InitValue(i)
                .Address = CUShort(Addr + i)
            End With

            ConfigList.Add(tmpConfig)
        Next
    End Sub

    Public Function ReadConfig() As Boolean
        If IsNothing(ConfigList) Then Return False

        ' Reads all ConfigList.Count words from Addr in one request with function code 3; on
        ' success InData holds them in ConfigList order.
        If ReadWriteData(ModAddr, 3, CUShort(Addr), CType(ConfigList.Count, UInt16), 0) Then
            For i As Integer = 0 To ConfigList.Count - 1
                ' Setting both values drops any pending edit of this word.
                ConfigList(i).IndataValue = InData(i)
                ConfigList(i).ModValue = InData(i)
            Next
            Return True
        Else
            Return False
        End If

    End Function

    Public Function ReadModValue() As Boolean
        If IsNothing(ConfigList) Then Return False

        If ReadWriteData(ModAddr, 3, CUShort(Addr), CType(ConfigList.Count, UInt16), 0) Then
            For i As Integer = 0 To ConfigList.Count - 1
                ' Edits in IndataValue stay pending and are now compared with the fresh device
                ' values.
                ConfigList(i).ModValue = InData(i)

            Next
            Return True
        Else
            Return False
        End If

    End Function

    Public Function WriteConfig(ByVal BarValue As Byte, ByVal AvgBar As Byte, Optional ByVal SkipItem As Integer = -1) As Boolean
        Dim BarStep As Double
        Dim ipos As Int16
        Dim wdata As UInt16
        BarStep = AvgBar / ConfigList.Count
        For ipos = 0 To ConfigList.Count - 1
            If ConfigList(ipos).IndataValue <> ConfigList(ipos).ModValue Then
                ' Register 269 of BigConfig_1000 is skipped while IFWriteContrPassword is False, and
                ' so is SkipItem, the caller's password word while its own flag is False.
                If (Me Is BigConfig_1000 AndAlso ipos = 269 And IFWriteContrPassword = 0) OrElse ipos = SkipItem Then
                    Continue For
                End If
                ' CancelFlag: 0 cancelled, 1 go on (Define.vb).
                If CancelFlag <> 0 Then
                    wdata = ConfigList(ipos).IndataValue
                    ' Writes this single word with function code 6 at its own address.
                    If ReadWriteData(ModAddr, 6, ConfigList(ipos).Address, wdata, 0) = False Then
                        If MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Exclamation + MsgBoxStyle.RetryCancel) = MsgBoxResult.Retry Then
                            ' Stepping back one lets the For increment land on the same word
                            ' again, so Retry repeats this write until it succeeds or Cancel is
                            ' chosen.
                            ipos -= 1
                        Else
                            Return False
                        End If
                    End If
                Else
                    Return False
                End If
            End If
        Next
        ' After a full loop ipos equals ConfigList.Count, so the bar moves by AvgBar in all:
        ' BarValue 40, AvgBar 20 and 400 words give 0.05 per word and end at 60.
        NorleNix.Common.ProgressBar.Value = BarValue + CInt(ipos * BarStep)
        Return True
    End Function

    Public Sub InitValue()
        ' Only IndataValue takes the default, so each word whose default differs from the value
        ' read becomes a pending write.
        For Each con As Config In ConfigList
            con.IndataValue = con.InitValue
        Next
    End Sub
End Class
