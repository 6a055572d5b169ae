''' <summary>
''' Runs a data migration as a long, fixed-order chain of steps on ImportValidator, built from the
''' options chosen on this form. Each step's result is handed to Control_OperacionPermitida, and the
''' chain stops at the first step for which that returns False. On such a stop,
''' ImportValidator.__n5af0acca57065538ce20fc86 is called with Mensaje before the method leaves.
''' Checkboxes and option values on the form supply the step arguments, while FeatureFlags members
''' decide which optional steps join the chain. A step runs only when every step before it in the
''' sequence has passed.
''' </summary>
Public Class MigrationForm

    Private Sub Migracion()

        ' The same Mensaje variable goes to the opening step and to every failure-handler call,
        ' and nothing else in this method assigns it after this line.
        Dim Mensaje As String = ""
        ' Gate for the whole run: if the opening step does not pass, every step below is skipped,
        ' and unlike every later check, the failure handler is not called.
        If Control_OperacionPermitida(ImportValidator.__nd3bff2f46df9d97c71c9e1e2(Mensaje)) Then


            ' Each ElseIf runs only when all checks above it passed, so moving a line changes
            ' which steps have already run when a failure stops the method.
            If Not Control_OperacionPermitida(ImportValidator.__n216a6bbd2653609466e44d1a) Then
                ' Every failure below takes this same form: call the handler with Mensaje, then
                ' leave at once so that no later step runs.
                ImportValidator.__n5af0acca57065538ce20fc86(Mensaje)
                Exit Sub
            ElseIf Not Control_OperacionPermitida(ImportValidator.__naa52cd823b66ae2f51565341) Then
                ImportValidator.__n5af0acca57065538ce20fc86(Mensaje)
                Exit Sub
            ElseIf Not Control_OperacionPermitida(ImportValidator.__n8b9794607bbcacfe485db95b) Then
                ImportValidator.__n5af0acca57065538ce20fc86(Mensaje)
                Exit Sub
            ElseIf Not Control_OperacionPermitida(ImportValidator.__n02b12c6625d8eb937a299901) Then
                ImportValidator.__n5af0acca57065538ce20fc86(Mensaje)
                Exit Sub
            ElseIf Not Control_OperacionPermitida(ImportValidator.__nbc07fdc0d074166add6118ab(CopyPrice1Check.Checked, CopyPrice2Check.Checked, CopyPrice3Check.Checked, CopyPrice4Check.Checked, CopyPrice5Check.Checked)) Then 'Copiar Precios a Tarifas
                ImportValidator.__n5af0acca57065538ce20fc86(Mensaje)
                Exit Sub
            ElseIf Not Control_OperacionPermitida(ImportValidator.__n54f6c2c8befae0d0c8ac7725) Then
                ImportValidator.__n5af0acca57065538ce20fc86(Mensaje)
                Exit Sub
            ElseIf Not Control_OperacionPermitida(ImportValidator.__nc1f2b4b3c8d9f1c2cb5cc969(If(CInt(HospitalityOption.Value) = 2, True, False))) Then
                ImportValidator.__n5af0acca57065538ce20fc86(Mensaje)
                Exit Sub
            ElseIf Not Control_OperacionPermitida(ImportValidator.__n258cf5fc0db750e348b7ab62) Then
                ImportValidator.__n5af0acca57065538ce20fc86(Mensaje)
                Exit Sub
            ElseIf Not Control_OperacionPermitida(ImportValidator.__n3750e03a0135a49769112a84) Then
                ImportValidator.__n5af0acca57065538ce20fc86(Mensaje)
                Exit Sub
            ElseIf Not Control_OperacionPermitida(ImportValidator.__n9c9f2ae96c0bbc0f4f78bd46) Then
                ImportValidator.__n5af0acca57065538ce20fc86(Mensaje)
                Exit Sub
            ElseIf Not Control_OperacionPermitida(ImportValidator.__nac604c3ff41ee254e6d5d064) Then
                ImportValidator.__n5af0acca57065538ce20fc86(Mensaje)
                Exit Sub
            ElseIf Not Control_OperacionPermitida(ImportValidator.__nffdd50dda2e596e1a951fe52) Then
                ImportValidator.__n5af0acca57065538ce20fc86(Mensaje)
                Exit Sub
            ElseIf Not FeatureFlags.__n7097acaff887f30a1ada2cdc Then
                If Not Control_OperacionPermitida(ImportValidator.__n42a0be5f7b8fe531de3052a9) Then
                    ImportValidator.__n5af0acca57065538ce20fc86(Mensaje)
                    Exit Sub
                End If
            Else

                If Not Control_OperacionPermitida(ImportValidator.__n50a0f223bb57b1cd177bbcc7) Then
                    ImportValidator.__n5af0acca57065538ce20fc86(Mensaje)
                    Exit Sub
                End If

            End If
            ' This starts a new If block, so these three steps run whenever the chain above
            ' finished without exiting, whichever flag branch was taken.
            If Not Control_OperacionPermitida(ImportValidator.__na6e6d93557fd8f8dac766a7b) Then
                ImportValidator.__n5af0acca57065538ce20fc86(Mensaje)
                Exit Sub
            ElseIf Not Control_OperacionPermitida(ImportValidator.__nf5f5dfa21fe4b9119a22ef64) Then
                ImportValidator.__n5af0acca57065538ce20fc86(Mensaje)
                Exit Sub
            ElseIf Not Control_OperacionPermitida(ImportValidator.__n2ea3194cddcc1440ce9a69e7) Then
                ImportValidator.__n5af0acca57065538ce20fc86(Mensaje)
                Exit Sub
            End If

            ' This flag adds three steps here and three more after the stock step, and when it is
            ' True the four-step block after the articles step is skipped.
            If FeatureFlags.__n9454a3b503171c0aef82f6a7 Then

                If Not Control_OperacionPermitida(ImportValidator.__nd22ac7780c3e6822dc147a2d) Then
                    ImportValidator.__n5af0acca57065538ce20fc86(Mensaje)
                    Exit Sub
                ElseIf Not Control_OperacionPermitida(ImportValidator.__n0a33920c81331508f7339517) Then
                    ImportValidator.__n5af0acca57065538ce20fc86(Mensaje)
                    Exit Sub
                ElseIf Not Control_OperacionPermitida(ImportValidator.__n63af4b98098c7671d356ce63) Then
                    ImportValidator.__n5af0acca57065538ce20fc86(Mensaje)
                    Exit Sub
                End If

            End If

            If Not Control_OperacionPermitida(ImportValidator.__nbc4142b606ddbf000b649052) Then
                ImportValidator.__n5af0acca57065538ce20fc86(Mensaje)
                Exit Sub
            End If

            ' ClientsOption picks the client steps: 0 runs the step taking PointsCheck, 1 runs the
            ' __n31f3e944208936b5ff53cfaf step, and 2 runs both in that order. Any other value
            ' runs neither, and the chain continues.
            Select Case CInt(ClientsOption.Value)

                Case 0 'Clientes Facturación
                    If Not Control_OperacionPermitida(ImportValidator.__n42bd1dde214cb91c1c829313(PointsCheck.Checked)) Then
                        ImportValidator.__n5af0acca57065538ce20fc86(Mensaje)
                        Exit Sub
                    End If

                Case 1 'Clientes Servicio a Domicilio

                    If Not Control_OperacionPermitida(ImportValidator.__n31f3e944208936b5ff53cfaf) Then
                        ImportValidator.__n5af0acca57065538ce20fc86(Mensaje)
                        Exit Sub
                    End If


                Case 2 ' Clientes Facturación y Domicilio

                    ' In case 2, a failure of this first step exits before the second client step
                    ' is tried.
                    If Not Control_OperacionPermitida(ImportValidator.__n42bd1dde214cb91c1c829313(PointsCheck.Checked)) Then
                        ImportValidator.__n5af0acca57065538ce20fc86(Mensaje)
                        Exit Sub
                    End If

                    If Not Control_OperacionPermitida(ImportValidator.__n31f3e944208936b5ff53cfaf) Then
                        ImportValidator.__n5af0acca57065538ce20fc86(Mensaje)
                        Exit Sub
                    End If

            End Select

            If Not Control_OperacionPermitida(ImportValidator.__n689eb917eb0b146d1063f216) Then
                ImportValidator.__n5af0acca57065538ce20fc86(Mensaje)
                Exit Sub
            ElseIf Not Control_OperacionPermitida(ImportValidator.__n71394a12a41de5bfdcc1a7e6) Then
                ImportValidator.__n5af0acca57065538ce20fc86(Mensaje)
                Exit Sub
            ElseIf Not Control_OperacionPermitida(ImportValidator.__n5caa7590fe6c77b43b244ca8(If(CInt(AveragePriceOption.Value) = 0, True, False), CopyPrice1Check.Checked, CopyPrice2Check.Checked, CopyPrice3Check.Checked, CopyPrice4Check.Checked, CopyPrice5Check.Checked, VatCheck1.Checked, VatCheck2.Checked, VatCheck3.Checked, VatCheck4.Checked, VatCheck5.Checked)) Then 'Migrar Articulos
                ImportValidator.__n5af0acca57065538ce20fc86(Mensaje)
                Exit Sub
            ElseIf Not FeatureFlags.__n994cd444ab4e4fb9fbddbc30() AndAlso Not FeatureFlags.__n9454a3b503171c0aef82f6a7 Then
                If Not Control_OperacionPermitida(ImportValidator.__n131650c50f7f051204527ec2) Then
                    ImportValidator.__n5af0acca57065538ce20fc86(Mensaje)
                    Exit Sub
                ElseIf Not Control_OperacionPermitida(ImportValidator.__n56b1b445ab45c1c1c7dfb72f) Then
                    ImportValidator.__n5af0acca57065538ce20fc86(Mensaje)
                    Exit Sub
                ElseIf Not Control_OperacionPermitida(ImportValidator.__nc52c5cb159fd21bc7eede5ba) Then
                    ImportValidator.__n5af0acca57065538ce20fc86(Mensaje)
                    Exit Sub
                ElseIf Not Control_OperacionPermitida(ImportValidator.__n7251274eafa01bbf49e54d46) Then
                    ImportValidator.__n5af0acca57065538ce20fc86(Mensaje)
                    Exit Sub
                End If
            End If

            ' This step gets the same AveragePriceOption = 0 test as a Boolean, plus the stock and
            ' min/max stock checkboxes.
            If Not Control_OperacionPermitida(ImportValidator.__ne2afd0550c1323c412f2f813(CInt(AveragePriceOption.Value) = 0, StockCheck.Checked, MinMaxStockCheck.Checked)) Then 'Migrar Stock inicial
                ImportValidator.__n5af0acca57065538ce20fc86(Mensaje)
                Exit Sub
            ElseIf FeatureFlags.__n9454a3b503171c0aef82f6a7 Then
                ' These three steps are reached only when the stock step passed and the flag is
                ' True.
                If Not Control_OperacionPermitida(ImportValidator.__n5bdd0438a969c7df72f0afe0) Then
                    ImportValidator.__n5af0acca57065538ce20fc86(Mensaje)
                    Exit Sub
                ElseIf Not Control_OperacionPermitida(ImportValidator.__n0f2d42860a1380dd685b84d7) Then
                    ImportValidator.__n5af0acca57065538ce20fc86(Mensaje)
                    Exit Sub
                ElseIf Not Control_OperacionPermitida(ImportValidator.__n5c328662f5e153059e07f17f) Then
                    ImportValidator.__n5af0acca57065538ce20fc86(Mensaje)
                    Exit Sub
                End If
            End If
            ' This runs only when the flag is True, the opposite case of the branch that ran the
            ' __n42a0be5f7b8fe531de3052a9 step above, and AgreedPriceOption is passed as its
            ' integer value.
            If FeatureFlags.__n7097acaff887f30a1ada2cdc Then 'Migrar Precios pactados
                If Not Control_OperacionPermitida(ImportValidator.__n17ee6ac16a512c9cb63df51d(CInt(AgreedPriceOption.Value))) Then
                    ImportValidator.__n5af0acca57065538ce20fc86(Mensaje)
                    Exit Sub
                End If
            End If

            ' The list starts empty, and the same instance goes to both of the next two steps, so
            ' anything the first adds is what the second receives alongside CountersCheck.
            Dim lstPath As New Generic.List(Of String)
            ' These last three branches have no Exit Sub, but the outer If ends right after them,
            ' so once the handler returns the method ends just the same.
            If Not Control_OperacionPermitida(ImportValidator.__nff8c0dca41cfb35f2bafe21d(lstPath)) Then
                ImportValidator.__n5af0acca57065538ce20fc86(Mensaje)
            ElseIf Not Control_OperacionPermitida(ImportValidator.__nb29a9fc739a4e8993db3a3bd(CountersCheck.Checked, lstPath)) Then
                ImportValidator.__n5af0acca57065538ce20fc86(Mensaje)
            ElseIf Not Control_OperacionPermitida(ImportValidator.__neac246d156cce3167223053c) Then
                ImportValidator.__n5af0acca57065538ce20fc86(Mensaje)
            End If
        End If
    End Sub

End Class
