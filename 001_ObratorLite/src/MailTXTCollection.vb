''' <summary>
''' Loads every mail*.xml descriptor in the temporary mail folder as a MailTXT. Valid ones go into a
''' zero-based array read through Count and the default Item, while invalid ones are deleted from
''' disk with their attachments. The array grows by one per valid file. Count gives the number of
''' entries, because pClear leaves one empty slot.
''' </summary>
Public Class MailTXTCollection
    Private m_Config As Config
    Private m_items() As MailTXT
    Private m_MaxItems As Integer

    Friend Sub New()
        m_Config = Config.GetInstance
        m_MaxItems = 0
        pClear()
    End Sub

    Private Sub pClear()
        ReDim m_items(0)
        m_MaxItems = 0
    End Sub

    Public Sub DoReadAll()
        Dim oMailTXT As MailTXT

        Dim MailTXTFiles() As String = Ixtavex.Common.IO.Directory.GetFiles(Config.GetTemporalFolderMail, "mail*.xml")
        For i As Integer = 0 To MailTXTFiles.Length - 1
            oMailTXT = New MailTXT(MailTXTFiles(i))
            If oMailTXT.IsValidate = False Then
                oMailTXT.DoDelete()
            Else
                ReDim Preserve m_items(m_MaxItems)
                m_items(m_MaxItems) = oMailTXT
                m_MaxItems += 1
            End If
        Next
    End Sub

    ReadOnly Property Count() As Integer
        Get
            Return Me.m_MaxItems
        End Get
    End Property

    Default ReadOnly Property Item(ByVal nInd As Integer) As MailTXT
        Get
            Return Me.m_items(nInd)
        End Get
    End Property
End Class
