''' <summary>
''' Deletes digital-tachograph files created before a date the user picks. On load the date box is
''' set to two years back, captions are set, and vFiles is filled with every file under the XOF
''' path, plus the VEH path when its folder pattern differs; OK is enabled only if any file was
''' found. On OK the date is checked into m_DataMax and the user confirms. Each listed file is then
''' opened to read its creation date and equipment type, and older card or vehicle-unit files are
''' deleted. Finally the list is rebuilt so the button matches what remains.
''' </summary>
Public Class FrmDeleteTGD

  Private m_Config As Config = Config.GetInstance

  Private vFiles() As String
  ''' <summary>
  ''' Cutoff set by pCheckDades and read by the confirmation text and pDeleteDades; only files
  ''' created strictly earlier are deleted.
  ''' </summary>
  Private m_DataMax As DateTime = Ixtavex.Common.Constants.DateNull

  '-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-
  ' Posem els missatges de l'aplicació
  '-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-
  Private Sub FrmDeleteTGD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    ' Default cutoff with a two-digit year, e.g. run on 15/03/2024 the box shows 15/03/22.
    Me.txtDataMax.Text = String.Format("{0:dd/MM/yy}", Now.AddYears(-2))
    pDefineScreen()
    pActiveControls()
  End Sub

  Private Sub pDefineScreen()
    'titol
    Me.Text = m_Config.GetIDI("Eliminar ficheros", "El.liminar fitxers")
    Me.lblHeader.Text = m_Config.GetIDI("Esta opción borrará todos los ficheros de 'tacógrafo digital' creados antes de la fecha indicada.", "Aquesta opció esborrarà tots els fitxers de 'tacògraf digital' creats abans de la data indicada.")

    Me.btnOk.Text = m_Config.GetIDI("Aceptar", "Accepta")
    Me.btnCancel.Text = m_Config.GetIDI("&Cancelar", "&Cancel.la")

    Me.lblDataMax.Text = m_Config.GetIDI("Introducir la fecha máxima", "Introduir la data màxima") & ":"
  End Sub

  '-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-
  ' Netjem el partpath de '\%year%' i '\%month%'
  '-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-
  Private Function cleanPath(ByVal originalPath As String) As String
    Dim path As String = originalPath
    ' Placeholders are stripped so the search starts at the fixed root, e.g.
    ' "D:\TGD\%year%\%month%" becomes "D:\TGD". The AllDirectories search then reaches the
    ' subfolders. Only the backslash-prefixed forms are removed.
    path = path.Replace("\%year%", "")
    path = path.Replace("\%month%", "")
    path = path.Replace("\%drivercard%", "")
    path = path.Replace("\%vehicle%", "")
    Return path
  End Function

  '-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-
  ' Activem els controls en funció de les dades
  '-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-
  Private Sub pActiveControls()
    'nomes miram l'Xof
    vFiles = Ixtavex.Common.IO.Directory.GetFiles(cleanPath(m_Config.PathXOF), "*.*", System.IO.SearchOption.AllDirectories)
    ' When both paths share a folder pattern, only the XOF tree is searched.
    If m_Config.IsSameFolderPatternXOFVEH = False Then
      'ho fem per l'Xof y el Veh
      Dim vVehFiles() As String = Ixtavex.Common.IO.Directory.GetFiles(cleanPath(m_Config.PathVEH), "*.*", System.IO.SearchOption.AllDirectories)
      If vVehFiles.Length > 0 Then
        Dim c As Integer = vFiles.Length
        ' Appends the VEH list, e.g. 3 XOF and 2 VEH files give c = 3, a new upper bound of 4, and
        ' VEH entries at indexes 3 and 4.
        ReDim Preserve vFiles(c + vVehFiles.Length - 1)
        For i As Integer = 0 To vVehFiles.Length - 1
          vFiles(c + i) = vVehFiles(i)
        Next
      End If
    End If

    ' With no files found, OK stays disabled, so pDeleteDades never runs on an empty list.
    btnOk.Enabled = (vFiles.Length > 0)
  End Sub


  '-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-
  ' Carreguem les dades del lloc indicat
  '-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-
  Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
    ' An invalid or future date makes the click do nothing, with no message shown.
    If pCheckDades() Then
      Dim txt As String = m_Config.GetIDI("¿Desea eliminar todos ficheros creados antes de {0:dd/MM/yyyy}?", _
                                       "Desitja eliminar tots els fitxers creats abans de {0:dd/MM/yyyy}?")
      txt = String.Format(txt, m_DataMax)

      If MsgBox(txt, MsgBoxStyle.Exclamation Or MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
        pDeleteDades()
        ' Rescans so vFiles and the OK button reflect the files left after deletion.
        pActiveControls()
      End If
    End If
  End Sub


  '-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-
  ' Sortim
  '-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-
  Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
    Me.Close()
  End Sub

  '-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-
  ' Comprovem les dades del formulari
  '-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-
  Private Function pCheckDades() As Boolean
    If Not IsDate(Me.txtDataMax.Text) Then Return False
    ' The text is parsed with Convert.ToDateTime, so it is read in the current culture's date
    ' format.
    m_DataMax = Convert.ToDateTime(Me.txtDataMax.Text)
    ' A cutoff later than the current moment is rejected; today's date, at midnight, passes.
    If m_DataMax > Now Then Return False
    Return True
  End Function

  '-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-
  ' Eliminem les dades
  '-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-/-
  Private Sub pDeleteDades()
    Dim iCount As Integer = 0
    Dim oFile As DigitalTacho.FileTGD.IFileInfo
    ' The previous cursor is kept and restored after the loop.
    Dim preCursor As Windows.Forms.Cursor = Utilities.SetCursor(Windows.Forms.Cursors.WaitCursor)
    For i As Integer = 0 To vFiles.Length - 1
      Try
        ' A file that cannot be read or deleted lands in the Catch and is skipped without being
        ' counted.
        oFile = DigitalTacho.FileTGD.Factory.CreateNewInstance(vFiles(i))
        If oFile.CreationDate < m_DataMax Then
          ' Only CARD and VU files are deleted; any other equipment type is kept even when older
          ' than the cutoff.
          Select Case oFile.EquipmentType
            Case DigitalTacho.FileTGD.Dictionary.eEquipmentType.CARD
              If Ixtavex.Common.IO.File.Delete(vFiles(i)) Then
                iCount += 1
              End If
            Case DigitalTacho.FileTGD.Dictionary.eEquipmentType.VU
              If Ixtavex.Common.IO.File.Delete(vFiles(i)) Then
                iCount += 1
              End If
            Case Else

          End Select
        End If
      Catch ex As Exception

      End Try
    Next
    Utilities.SetCursor(preCursor)

    ' The reported count includes only deletions that returned True.
    Dim txt As String = m_Config.GetIDI("Se han eliminado {0} ficheros.", "S'han eliminat {0} fitxers.")
    MsgBox(String.Format(txt, iCount), MsgBoxStyle.Information)

  End Sub


End Class
