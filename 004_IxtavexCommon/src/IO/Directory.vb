Namespace IO

    ''' <summary>
    ''' Directorio (contiene Directorio y NO contiene el nombre de archivo, siempre termina con '\')
    ''' </summary>
    ''' <remarks>
    ''' Esta clase sobrecarga la clase inicial (.Net) con todos los parámetros de tipo Path (no PathFileName) como los string
    ''' </remarks>
    Public Class Directory

        ''' <summary>
        ''' Lists the top folder only, with every file name matched.
        ''' </summary>
        Public Shared Function GetFiles(ByVal _Path As String) As String()
            Return pGetFiles(_Path, "*", System.IO.SearchOption.TopDirectoryOnly)
        End Function

        Public Shared Function GetFiles(ByVal _Path As String, _
                            ByVal _SearchPattern As String) As String()
            Return pGetFiles(_Path, _SearchPattern, System.IO.SearchOption.TopDirectoryOnly)
        End Function

        Public Shared Function GetFiles(ByVal _Path As String, _
                           ByVal _SearchPattern As String, _
                           ByVal _SearchOptions As System.IO.SearchOption) As String()

            Return pGetFiles(_Path, _SearchPattern, _SearchOptions)

        End Function

        Private Shared Function pGetFiles(ByVal _Path As String, _
                            ByVal _SearchPattern As String, _
                            ByVal _SearchOptions As System.IO.SearchOption) As String()

            ' Any failure, such as a missing folder, a bad path or denied access, gives an empty
            ' array. Callers therefore cannot tell it apart from a folder that has no matching
            ' files.
            Try
                Return System.IO.Directory.GetFiles(_Path, _SearchPattern, _SearchOptions)

            Catch ex As Exception
                Return New String() {}  '/* Array vacio */

            End Try

        End Function

        ''' <summary>
        ''' Comprueba si la carpeta existe y no la crea nunca
        ''' </summary>
        ''' <param name="_Path">Carpeta a comprobar (no hay control de side effect, es su responsabilidad)</param>
        ''' <returns>True si existe, False si no</returns>
        Public Shared Function Exists(ByVal _Path As String) As Boolean
            Return pExists(_Path, False)
        End Function

        ''' <summary>
        ''' Comprueba si la carpeta existe y la crea si no existe
        ''' </summary>
        ''' <param name="_Path">Carpeta a comprobar (y crear si no existe)</param>
        ''' <returns>True si existe, False si no</returns>
        ''' <remarks>Si no existe la carpeta, la crea</remarks>
        Public Shared Function Exists(ByVal _Path As String, _
                                      ByVal _CreateIfnotExist As Boolean) As Boolean
            Return pExists(_Path, _CreateIfnotExist)
        End Function

        '-------------------------------------------------------------------------------------------
        ' COMPROBAR = Exists = crea si no existe la carpeta.
        '-------------------------------------------------------------------------------------------
        Private Shared Function pExists(ByVal _Path As String, _
                                      ByVal _CreateIfnotExist As Boolean) As Boolean

            Try

                ' If the folder already exists, this returns True at once and nothing is created.
                If System.IO.Directory.Exists(_Path) Then Return True

                If _CreateIfnotExist Then

                    ' Returns True after a successful create, so True does not tell whether the
                    ' folder existed before.
                    Return Create(_Path)

                Else

                    Return False

                End If

            Catch ex As Exception
                Return False
            End Try

        End Function

        ''' <summary>
        ''' CreateDirectory also creates any missing parent folders and does not fail if the folder
        ''' already exists. Any exception becomes False.
        ''' </summary>
        Public Shared Function Create(ByVal _Path As String) As Boolean

            Try

                System.IO.Directory.CreateDirectory(_Path)

                Return True

            Catch ex As Exception
                Return False
            End Try

        End Function

        Public Shared Function Delete(ByVal _PathFileName As String) As Boolean

            Try

                '--- Borramos el archivo existente
                If System.IO.Directory.Exists(_PathFileName) Then System.IO.Directory.Delete(_PathFileName)

                ' Returns True whenever no exception is raised, including when the check finds
                ' nothing to delete.
                Return True

            Catch ex As Exception
                Return False
            End Try

        End Function

    End Class

End Namespace
