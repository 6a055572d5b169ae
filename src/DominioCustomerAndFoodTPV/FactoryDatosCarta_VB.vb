' Converts menu data from the TPV side into the storage menu structure: a tree of nodes, one root
' per department, plus a search section whose allergen filter list has no repeated codes.
' FromEstructuraConfiguracionCarta_TPV checks the input, builds the root structure, and then calls
' the recursive _dameNodoDeCarta for each department. That function receives the full article,
' supplement, comment and menu collections on every call and picks the entries it needs by code.
' The nested Test class returns one cached sample structure, built on the first call.
Imports DominioCustomerAndFood
Imports DatosTPV = DominioCustomerAndFood_TPV


Partial Public Class FactoryDatosCarta_VB

#Region " From Almacenamiento "

    Friend Function FromEstructuraConfiguracionCarta_TPV(datosTpv As EstructuraConfiguracionCarta_VB) As DominioCustomerAndFood.Almacenamiento.Estructuras.EstructuraConfiguracionCarta

        ' A null input, a null article list or a null department list each give a new structure
        ' from its default constructor, so callers get an object rather than Nothing.
        If (datosTpv Is Nothing) Then

            Return New DominioCustomerAndFood.Almacenamiento.Estructuras.EstructuraConfiguracionCarta

        ElseIf (datosTpv.Articulos Is Nothing) Then

            Return New DominioCustomerAndFood.Almacenamiento.Estructuras.EstructuraConfiguracionCarta

        ElseIf (datosTpv.Departamentos Is Nothing) Then

            Return New DominioCustomerAndFood.Almacenamiento.Estructuras.EstructuraConfiguracionCarta

        Else

            ' Montamos el retorno que tendrá todas las inicializaciones en la función recursiva '_dameNodoDeCarta', así evitaremos comprobar null en cada iteración

            Dim resultado As New DominioCustomerAndFood.Almacenamiento.Estructuras.EstructuraConfiguracionCarta With {
              .DatosConfiguracionCarta = New DominioCustomerAndFood.Almacenamiento.Entidades.Carta.DatosConfiguracionCarta With {
                .CodigoPerfilArticulos = datosTpv.CodigoPerfilArticulos,
                .DatosNodos = New List(Of DominioCustomerAndFood.Almacenamiento.Entidades.Carta.DatosConfiguracionNodoDeCarta),
                .RecargoSalon = Convert.ToDouble(datosTpv.RecargoSalon),
                .PermitirPreciosZero = datosTpv.PermitirPreciosZero
              },
              .DatosConfiguracionBuscador = New DominioCustomerAndFood.Almacenamiento.Entidades.Buscador.DatosConfiguracionBuscadorCarta With {
                .DatosFiltroAlergenos = New List(Of DominioCustomerAndFood.Almacenamiento.Entidades.Carta.DatosConfiguracionAlergeno),
                .DatosFiltrosPersonalizadosBusqueda = New List(Of DominioCustomerAndFood.Almacenamiento.Entidades.Buscador.DatosConfiguracionFiltroBusquedaMultiple)
              }
            }

            ' Each entry in Departamentos becomes a root node in list order, and the recursion
            ' fills in its subdepartments and articles. The whole lookup collections go with every
            ' call, because articles, profiles and menus are matched by code inside the recursion.
            For Each Departamento As DatosTPV.DatosDepartamento In datosTpv.Departamentos

                resultado.DatosConfiguracionCarta.DatosNodos.Add(_dameNodoDeCarta(Departamento, datosTpv.Articulos, datosTpv.Suplementos, datosTpv.Comentarios, datosTpv.Menus))

            Next
            ' Builds the allergen filter from every article's allergens, keeping only the first
            ' occurrence of each code. For example, if article A has allergen 3 and article B has
            ' allergens 3 and 5, the list becomes [3 (taken from A), 5]. The Find call is a linear
            ' scan.
            For Each Articulo As DatosTPV.DatosArticulo In datosTpv.Articulos

                For Each AlergenoTPV As DatosTPV.DatosAlergeno In Articulo.Alergenos

                    If (resultado.DatosConfiguracionBuscador.DatosFiltroAlergenos.Find(Function(AlergenoRetorno) AlergenoRetorno.Codigo = AlergenoTPV.Codigo) Is Nothing) Then

                        ' A null icon is stored as an empty string, while the name is copied as it
                        ' is.
                        resultado.DatosConfiguracionBuscador.DatosFiltroAlergenos.Add(New DominioCustomerAndFood.Almacenamiento.Entidades.Carta.DatosConfiguracionAlergeno With {
                          .Codigo = AlergenoTPV.Codigo,
                          .Nombre = AlergenoTPV.Nombre,
                          .Icono = If(AlergenoTPV.Icono Is Nothing, "", AlergenoTPV.Icono)
                        })

                    End If

                Next

            Next

            ' Only this branch fills the nodes and the allergen filter; the early returns above
            ' leave both as the default constructor makes them.
            Return resultado

        End If

    End Function

#End Region

#Region " Private "

    ''' <summary>
    ''' Builds one menu node for a department. The department's subdepartment nodes come first,
    ''' added by recursion, and then one leaf node for each article whose Codigo_Departamento
    ''' matches. A menu article becomes a DatosConfiguracionMenu, and any other article becomes a
    ''' DatosConfiguracionArticulo with supplements, comments and proportions. The department code
    ''' is stored as text. Subnodos is used straight after construction, so the node's constructor
    ''' must create it.
    ''' </summary>
    Private Function _dameNodoDeCarta(departamento As DatosTPV.DatosDepartamento,
                                      Articulos As IEnumerable(Of DatosTPV.DatosArticulo),
                                      PerfilesDeSuplementos As IEnumerable(Of DatosTPV.DatosAgrupacionSuplementos),
                                      PerfilDeComentarios As IEnumerable(Of DatosTPV.DatosAgrupacionComentarios),
                                      Menus As IEnumerable(Of DatosTPV.DatosMenu)) As DominioCustomerAndFood.Almacenamiento.Entidades.Carta.DatosConfiguracionNodoDeCarta

        ' Creamos el nodo
        Dim resultado As New DominioCustomerAndFood.Almacenamiento.Entidades.Carta.DatosConfiguracionNodoDeCarta With {
          .Entidad = New DominioCustomerAndFood.Almacenamiento.Entidades.Carta.DatosConfiguracionDepartamento With {
            .Codigo = departamento.Codigo.ToString(),
            .Nombre = departamento.Nombre,
            .RutaImagen = departamento.RutaImagen
          }
        }

        ' Si tuviéramos subdepartamentos, los añadimos al nodo creado
        If (departamento.SubDepartamentos.Any) Then

            ' The recursion is as deep as the departments are nested. SubDepartamentos must not be
            ' null, since Any is called on it.
            For Each Subgrupo As DatosTPV.DatosDepartamento In departamento.SubDepartamentos
                resultado.Subnodos.Add(_dameNodoDeCarta(Subgrupo, Articulos, PerfilesDeSuplementos, PerfilDeComentarios, Menus))
            Next

        End If

        ' Añadimos los artículos del departamento
        Dim ResultadoEntidadCarta As Almacenamiento.Entidades.Carta.IDatosConfiguracionEntidadDeCarta

        ' Every department scans the whole article list and keeps only the articles assigned
        ' directly to it, so the work grows with departments times articles.
        For Each Articulo As DatosTPV.DatosArticulo In Articulos.Where(Function(Articulo2) Articulo2.Codigo_Departamento = departamento.Codigo)

            ' Cleared for each article, so a value from the previous article can never be added by
            ' mistake.
            ResultadoEntidadCarta = Nothing

            ' An article with a positive Menu value stands for a set menu, and that value is
            ' looked up as a menu code. Zero or a negative value means a plain article.
            If (Articulo.Menu > 0) Then

                Dim MenuTPV As DatosTPV.DatosMenu = Menus.FirstOrDefault(Function(Menuarticulo) Menuarticulo.Codigo = Articulo.Menu)

                ' If the menu code has no matching menu, the article is skipped and gets no node
                ' at all.
                If MenuTPV Is Nothing Then Continue For

                ' This query is deferred. Any runs it once and ToList runs it again, so the stored
                ' groups are the instances built by ToList. Each group keeps its code, name and
                ' dishes; a dish's allergens are copied as the article's are.
                Dim Grupos As IEnumerable(Of DominioCustomerAndFood.Almacenamiento.Entidades.Carta.DatosConfiguracionMenu_Grupo) = MenuTPV.Grupos.Select(Function(ts) New Almacenamiento.Entidades.Carta.DatosConfiguracionMenu_Grupo With {
                    .Codigo = ts.Codigo,
                    .Nombre = If(ts.Nombre, ""),
                    .Platos = ts.Platos.Select(Function(plato) New Almacenamiento.Entidades.Carta.DatosConfiguracionMenu_Plato With {
                        .Codigo = plato.Codigo,
                        .CodigoArticulo = plato.CodigoArticulo,
                        .Nombre = If(plato.Nombre, ""),
                        .Descripcion = If(plato.Descripcion, ""),
                        .InformacionAdicional = If(plato.InformacionAdicional, ""),
                        .RutaImagen = If(plato.RutaImagen, ""),
                        .Suplemento = plato.Suplemento,
                        .Alergenos = plato.Alergenos.Select(Function(al) New Almacenamiento.Entidades.Carta.DatosConfiguracionAlergeno With {.Codigo = al.Codigo, .Nombre = If(al.Nombre, ""), .Icono = If(al.Icono, "")}).ToList,
                        .PerfilAgrupacionesComentarios = New Almacenamiento.Entidades.Carta.DatosConfiguracionPerfilAgrupacionesComentarios,
                        .EtiquetasFiltrosBusqueda = New List(Of String),
                        .EtiquetasFiltrosBusqueda_Exclusion = New List(Of String)
                    }).ToList
                })

                ' A menu with no groups is also skipped, so no empty menu reaches the tree.
                If Not Grupos.Any Then Continue For

                ' In a menu entity, Codigo holds the menu code and CodigoArticulo holds the
                ' article code. Price, offer price and discount come from the article and not from
                ' the menu.
                ResultadoEntidadCarta = New Almacenamiento.Entidades.Carta.DatosConfiguracionMenu With {
                     .Codigo = Articulo.Menu,
                     .CodigoArticulo = Articulo.Codigo,
                     .Nombre = If(Articulo.Nombre, ""),
                     .Descripcion = If(Articulo.Descripcion, ""),
                     .InformacionAdicional = If(Articulo.InformacionAdicional, ""),
                     .Precio = Articulo.Precio,
                     .PrecioOferta = Articulo.PrecioOferta,
                     .Descuento = Articulo.Descuento,
                     .RutaImagen = If(Articulo.RutaImagen, ""),
                     .Grupos = Grupos.ToList,
                     .EtiquetasFiltrosBusqueda = New List(Of String),
                     .EtiquetasFiltrosBusqueda_Exclusion = New List(Of String)
                 }


            Else

                ' Plain article path. The entity is filled in steps because supplements, comments
                ' and proportions are added to it below.
                Dim articuloTESTeoCarta As Almacenamiento.Entidades.Carta.DatosConfiguracionArticulo = New Almacenamiento.Entidades.Carta.DatosConfiguracionArticulo With {
                    .Codigo = Articulo.Codigo
                }

                With articuloTESTeoCarta

                    ' Null texts become empty strings here, as they do throughout this mapping.
                    .Nombre = If(Articulo.Nombre, "")
                    .Descripcion = If(Articulo.Descripcion, "")
                    .InformacionAdicional = If(Articulo.InformacionAdicional, "")

                    .Precio = Articulo.Precio
                    .PrecioOferta = Articulo.PrecioOferta
                    .Descuento = Articulo.Descuento

                    ' The article's allergens are copied into new storage objects, with null names
                    ' and icons stored as empty strings.
                    .Alergenos = Articulo.Alergenos.Select(Of DominioCustomerAndFood.Almacenamiento.Entidades.Carta.DatosConfiguracionAlergeno)(Function(al) New DominioCustomerAndFood.Almacenamiento.Entidades.Carta.DatosConfiguracionAlergeno With {
                                                                                                                                                    .Codigo = al.Codigo,
                                                                                                                                                    .Nombre = If(al.Nombre, ""),
                                                                                                                                                    .Icono = If(al.Icono, "")}).ToList

                    ' Only ForzarComentarioLibre is copied here. Its Comentarios list is filled
                    ' later, so the constructor must create it.
                    .PerfilAgrupacionesComentarios = New DominioCustomerAndFood.Almacenamiento.Entidades.Carta.DatosConfiguracionPerfilAgrupacionesComentarios With {
                        .ForzarComentarioLibre = Articulo.ForzarComentarioLibre
                    }

                    ' Created empty so the supplement loop below can add to its Suplementos list.
                    .PerfilAgrupacionesSuplementos = New DominioCustomerAndFood.Almacenamiento.Entidades.Carta.DatosConfiguracionPerfilAgrupacionesSuplementos()

                    ' This placeholder is replaced by the list built in the proportions step.
                    .Proporciones = New List(Of DominioCustomerAndFood.Almacenamiento.Entidades.Carta.DatosConfiguracionProporcion)

                    .RutaImagen = If(Articulo.RutaImagen, "")

                    .EtiquetasFiltrosBusqueda = New List(Of String)
                    .EtiquetasFiltrosBusqueda_Exclusion = New List(Of String)

                End With

                ' Suplementos
                For Each CodigoPerfilDeSuplemento As Decimal In Articulo.CodigosPerfilesSuplementos

                    ' For each profile code on the article, every profile with that code is added,
                    ' in the order of the article's codes. A code with no match adds nothing, and
                    ' a code listed twice adds the profile twice. Supplements copy their own
                    ' price, but their offer price and discount are always set to 0.
                    For Each PerfilSuplementos As DatosTPV.DatosAgrupacionSuplementos In PerfilesDeSuplementos.Where(Function(PerfilTPV) PerfilTPV.Codigo = CodigoPerfilDeSuplemento)

                        articuloTESTeoCarta.PerfilAgrupacionesSuplementos.Suplementos.Add(New DominioCustomerAndFood.Almacenamiento.Entidades.Carta.DatosConfiguracionAgrupacionSuplementos With {
                            .Codigo = PerfilSuplementos.Codigo.ToString,
                            .Nombre = If(PerfilSuplementos.Nombre, ""),
                            .Suplementos = PerfilSuplementos.Suplementos.Select(Of DominioCustomerAndFood.Almacenamiento.Entidades.Carta.DatosConfiguracionSuplemento)(Function(suplemento) New DominioCustomerAndFood.Almacenamiento.Entidades.Carta.DatosConfiguracionSuplemento With {
                                    .Codigo = suplemento.Codigo,
                                    .CodigoArticulo = suplemento.CodigoArticulo,
                                    .Nombre = If(suplemento.Nombre, ""),
                                    .Descripcion = If(suplemento.Descripcion, ""),
                                    .InformacionAdicional = If(suplemento.InformacionAdicional, ""),
                                    .Precio = suplemento.Precio,
                                    .PrecioOferta = 0,
                                    .Descuento = 0,
                                    .Alergenos = suplemento.Alergenos.Select(Of DominioCustomerAndFood.Almacenamiento.Entidades.Carta.DatosConfiguracionAlergeno)(Function(al) New DominioCustomerAndFood.Almacenamiento.Entidades.Carta.DatosConfiguracionAlergeno With {
                                                                                                                                                              .Codigo = al.Codigo,
                                                                                                                                                              .Nombre = If(al.Nombre, ""),
                                                                                                                                                              .Icono = If(al.Icono, "")}).ToList,
                                    .RutaImagen = If(suplemento.RutaImagen, ""),
                                    .SuplementoIncluido = suplemento.SuplementoIncluido,
                                    .ActuarComoComentario = suplemento.ActuarComoComentario,
                                    .EtiquetasFiltrosBusqueda = New List(Of String),
                                    .EtiquetasFiltrosBusqueda_Exclusion = New List(Of String)
                                }).ToList
                        })

                    Next
                Next

                ' Comentarios
                If Articulo.CodigoPerfilComentarios > 0 Then

                    ' Runs only when the comment profile code is positive. Every comment group
                    ' whose CodigoGrupo matches is added, and its code is stored as text.
                    For Each ComentariosTPV As DatosTPV.DatosAgrupacionComentarios In PerfilDeComentarios.Where(Function(PerfilTPV) PerfilTPV.CodigoGrupo = Articulo.CodigoPerfilComentarios)

                        articuloTESTeoCarta.PerfilAgrupacionesComentarios.Comentarios.Add(New DominioCustomerAndFood.Almacenamiento.Entidades.Carta.DatosConfiguracionAgrupacionComentarios With {
                           .Codigo = ComentariosTPV.CodigoGrupo.ToString,
                           .Nombre = If(ComentariosTPV.Nombre, ""),
                           .Comentarios = ComentariosTPV.Comentarios.Select(Of DominioCustomerAndFood.Almacenamiento.Entidades.Carta.DatosConfiguracionComentario)(Function(comentario) New DominioCustomerAndFood.Almacenamiento.Entidades.Carta.DatosConfiguracionComentario With {
                                                                                                                                                                        .Codigo = comentario.Codigo,
                                                                                                                                                                        .Nombre = If(comentario.Nombre, "")}).ToList
                        }
                        )

                    Next

                End If

                ' Proporciones
                Dim proporcionesTPV As New List(Of DominioCustomerAndFood.Almacenamiento.Entidades.Carta.DatosConfiguracionProporcion)

                ' Each proportion's code joins the article and proportion codes with an
                ' underscore, so article 12 with proportion 3 gives "12_3". Each proportion takes
                ' the article's supplement profile, so this step must run after the supplements
                ' are added above.
                If Articulo.Proporciones.Any Then
                    For Each proporcionTPV As DatosTPV.DatosArticulo_Proporcion In Articulo.Proporciones

                        proporcionesTPV.Add(New DominioCustomerAndFood.Almacenamiento.Entidades.Carta.DatosConfiguracionProporcion With {
                            .Codigo = $"{proporcionTPV.CodigoArticulo}_{proporcionTPV.CodigoProporcion}",
                            .Descripcion = proporcionTPV.Descripcion,
                            .Precio = proporcionTPV.Precio,
                            .PrecioOferta = proporcionTPV.PrecioOferta,
                            .Descuento = proporcionTPV.Descuento,
                            .PerfilAgrupacionesSuplementos = articuloTESTeoCarta.PerfilAgrupacionesSuplementos
                        })

                    Next
                End If

                ' An article with no proportions ends up with an empty list, not Nothing.
                articuloTESTeoCarta.Proporciones = proporcionesTPV

                ResultadoEntidadCarta = articuloTESTeoCarta

            End If

            ' Each article or menu is wrapped in its own leaf node. These come after the
            ' subdepartment nodes added earlier.
            resultado.Subnodos.Add(New Almacenamiento.Entidades.Carta.DatosConfiguracionNodoDeCarta With {
                .Entidad = ResultadoEntidadCarta
            })

        Next

        Return resultado

    End Function

#End Region

#Region " Test "

    Partial Public Class Test

#Region " Dame "

        ''' <summary>
        ''' Public access point for the sample structure; every call returns the same cached
        ''' instance.
        ''' </summary>
        Public Shared Function DameEstructuraConfiguracionCartaTest() As Almacenamiento.Estructuras.EstructuraConfiguracionCarta

            Return _dameEstructuraConfiguracionCarta()

        End Function

        ''' <summary>
        ''' Filled on the first call and reused after that. The structure is a reference type (it is
        ''' compared with Nothing), so any change a caller makes is seen by later callers.
        ''' </summary>
        Private Shared _datosTest As Almacenamiento.Estructuras.EstructuraConfiguracionCarta

        ''' <summary>
        ''' Builds the test menu once: a department node holding one article with the appetizer
        ''' supplement profile.
        ''' </summary>
        Private Shared Function _dameEstructuraConfiguracionCarta() As Almacenamiento.Estructuras.EstructuraConfiguracionCarta

            ' The sample is built only while the cache is still empty.
            If _datosTest Is Nothing Then

                ' A single article, code 1 and price 2.5, with both profiles created up front so
                ' lists can be added to them.
                Dim articulo As New Almacenamiento.Entidades.Carta.DatosConfiguracionArticulo With {
                    .Codigo = 1,
                    .Nombre = "Cerveza",
                    .Precio = 2.5,
                    .PerfilAgrupacionesSuplementos = New Almacenamiento.Entidades.Carta.DatosConfiguracionPerfilAgrupacionesSuplementos,
                    .PerfilAgrupacionesComentarios = New Almacenamiento.Entidades.Carta.DatosConfiguracionPerfilAgrupacionesComentarios
                }
                ' The article gets the profile returned by _damePerfilSuplementosAperitivos as its
                ' only supplement group.
                articulo.PerfilAgrupacionesSuplementos.Suplementos.Add(_damePerfilSuplementosAperitivos())

                ' Department node with code "1". Its Subnodos list must exist after construction
                ' for the Add that follows.
                Dim departamento As New Almacenamiento.Entidades.Carta.DatosConfiguracionNodoDeCarta With {
                    .Entidad = New Almacenamiento.Entidades.Carta.DatosConfiguracionDepartamento With {.Codigo = "1", .Nombre = "Bebidas"}
                }
                ' The article goes under the department as a leaf node with no subnodes of its
                ' own.
                departamento.Subnodos.Add(New Almacenamiento.Entidades.Carta.DatosConfiguracionNodoDeCarta With {.Entidad = articulo})

                ' The code expects the default constructor to create DatosConfiguracionCarta and
                ' its DatosNodos list, because nodes are added to them straight away.
                _datosTest = New Almacenamiento.Estructuras.EstructuraConfiguracionCarta
                _datosTest.DatosConfiguracionCarta.DatosNodos.Add(departamento)

            End If

            ' Later calls skip the building step and return this same object.
            Return _datosTest

        End Function

#End Region

    End Class

#End Region

End Class
