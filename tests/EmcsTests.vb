''' <summary>
''' Checks the tb* e-DAA entities on two levels. In memory, it checks that the sets and references
''' of a header (tbDaaCabecera) and its lines (tbDaaLinea) keep back-references and key columns in
''' step when children are added, moved or removed. It also checks that a key can't be set once its
''' reference holds a value. Through a StandInConnection, it checks that a whole header graph
''' survives an insert, an update and a delete, and that updating a row another context changed
''' meanwhile raises ChangeConflictException.
''' </summary>
Public Class EmcsTests
	<Fact>
	Public Sub HeaderAndLineTakeTheirChildren()
		Dim header As New tbDaaCabecera With {.IDDaa = Guid.NewGuid()}
		Dim line As New tbDaaLinea With {.IDDaaLinea = Guid.NewGuid()}
		' These children are built with no key; the Add calls below must set it.
		Dim transport As New tbDaaDetalleTransporte, document As New tbDaaDetalleDocumento, control As New tbDaaControlEMCS
		Dim operation As New tbDaaLineaOperacion, package As New tbDaaLineaPaquete
		header.tbDaaLinea.Add(line)
		header.tbDaaDetalleTransporte.Add(transport)
		header.tbDaaDetalleDocumento.Add(document)
		header.tbDaaControlEMCS.Add(control)
		line.tbDaaLineaOperacion.Add(operation)
		line.tbDaaLineaPaquete.Add(package)

		Assert.Same(header, line.tbDaaCabecera)
		Assert.Same(header, transport.tbDaaCabecera)
		Assert.Same(header, document.tbDaaCabecera)
		Assert.Same(header, control.tbDaaCabecera)
		' Assert.Equal compares the two arrays element by element, so each of the four children
		' must now hold the header's IDDaa.
		Assert.Equal({header.IDDaa, header.IDDaa, header.IDDaa, header.IDDaa}, {line.IDDaa, transport.IDDaa, document.IDDaa, control.IDDaa})
		Assert.Same(line, operation.tbDaaLinea)
		Assert.Same(line, package.tbDaaLinea)
		' Children of a line keep IDDaaLinea as a nullable Guid, hence .Value; children of the
		' header keep a plain Guid IDDaa.
		Assert.Equal(line.IDDaaLinea, operation.IDDaaLinea.Value)
		Assert.Equal(line.IDDaaLinea, package.IDDaaLinea.Value)
	End Sub

	<Fact>
	Public Sub AnotherParentMovesTheChild()
		Dim first As New tbDaaCabecera With {.IDDaa = Guid.NewGuid()}, second As New tbDaaCabecera With {.IDDaa = Guid.NewGuid()}
		' Setting the reference in the initializer also adds the line to first.tbDaaLinea.
		Dim line As New tbDaaLinea With {.tbDaaCabecera = first}
		Dim transport As New tbDaaDetalleTransporte
		first.tbDaaDetalleTransporte.Add(transport)

		line.tbDaaCabecera = second
		' transport is added to second while it is still in first, and the asserts require that
		' first lose it.
		second.tbDaaDetalleTransporte.Add(transport)

		Assert.Empty(first.tbDaaLinea)
		Assert.Empty(first.tbDaaDetalleTransporte)
		Assert.Same(line, second.tbDaaLinea.Single())
		Assert.Same(second, transport.tbDaaCabecera)
		Assert.Equal(second.IDDaa, line.IDDaa)
		Assert.Equal(second.IDDaa, transport.IDDaa)
	End Sub

	<Fact>
	Public Sub RemovingAChildClearsItsReferenceAndKey()
		Dim header As New tbDaaCabecera With {.IDDaa = Guid.NewGuid()}
		Dim line As New tbDaaLinea With {.IDDaaLinea = Guid.NewGuid(), .tbDaaCabecera = header}
		Dim control As New tbDaaControlEMCS With {.tbDaaCabecera = header}
		Dim package As New tbDaaLineaPaquete With {.tbDaaLinea = line}

		header.tbDaaLinea.Remove(line)
		header.tbDaaControlEMCS.Remove(control)
		line.tbDaaLineaPaquete.Remove(package)

		Assert.Null(line.tbDaaCabecera)
		' Removal resets a plain Guid key to Guid.Empty and a nullable one to no value, as the
		' last assert shows.
		Assert.Equal(Guid.Empty, line.IDDaa)
		Assert.Null(control.tbDaaCabecera)
		Assert.Equal(Guid.Empty, control.IDDaa)
		Assert.Null(package.tbDaaLinea)
		Assert.False(package.IDDaaLinea.HasValue)
	End Sub

	<Fact>
	Public Sub KeyOfAnAssignedChildCannotBeSet()
		Dim header As New tbDaaCabecera With {.IDDaa = Guid.NewGuid()}
		Dim line As New tbDaaLinea With {.IDDaaLinea = Guid.NewGuid(), .tbDaaCabecera = header}
		Dim document As New tbDaaDetalleDocumento With {.tbDaaCabecera = header}
		Dim operation As New tbDaaLineaOperacion With {.tbDaaLinea = line}

		Assert.Throws(Of ForeignKeyReferenceAlreadyHasValueException)(Sub() line.IDDaa = Guid.NewGuid())
		Assert.Throws(Of ForeignKeyReferenceAlreadyHasValueException)(Sub() document.IDDaa = Guid.NewGuid())
		Assert.Throws(Of ForeignKeyReferenceAlreadyHasValueException)(Sub() operation.IDDaaLinea = Guid.NewGuid())
		' Writing the key the line already holds doesn't throw, since only a real change reaches
		' the check.
		line.IDDaa = header.IDDaa
		' Setting a key alone leaves the reference unset.
		Dim unassigned As New tbDaaLinea With {.IDDaa = header.IDDaa}
		Assert.Null(unassigned.tbDaaCabecera)
	End Sub

	<Fact>
	Public Sub StoresAndReadsAnEDaa()
		' TestDatabase.Open takes the path parts of the schema script to run.
		Using connection As StandInConnection = TestDatabase.Open("Cyrinex", "Lornezo", "Business", "EMCS", "EMCS.sql")
			Dim id As Guid = Guid.NewGuid()
			' Only the header is queued; its lines, operations, packages and other children go in
			' with it through the sets they were added to.
			Using dc As New DataContext(connection)
				Dim header As New tbDaaCabecera With {.IDDaa = id, .NDaa = "DAA-1", .TestEMCS = True, .FechaPreparacion = New Date(2026, 12, 15, 10, 30, 0)}
				Dim line As New tbDaaLinea With {.IDDaaLinea = Guid.NewGuid(), .CodNC1 = "22042109", .Volumen_litros = 750.125D}
				header.tbDaaLinea.Add(line)
				line.tbDaaLineaOperacion.Add(New tbDaaLineaOperacion With {.IDDaaLineaOperacion = Guid.NewGuid(), .CodigoManipulacionVitivinicola = "7"})
				line.tbDaaLineaPaquete.Add(New tbDaaLineaPaquete With {.IDDaaLineaPaquete = Guid.NewGuid(), .NumeroBultos = 3})
				header.tbDaaDetalleTransporte.Add(New tbDaaDetalleTransporte With {.IDDaaDetalleTransporte = Guid.NewGuid(), .UnidadTransporte = "1"})
				header.tbDaaDetalleDocumento.Add(New tbDaaDetalleDocumento With {.IDDaaDetalleDocumento = Guid.NewGuid(), .ReferenciaDoc = "INV-9"})
				header.tbDaaControlEMCS.Add(New tbDaaControlEMCS With {.IDDaaControl = Guid.NewGuid(), .CodigoError = "E1"})
				dc.GetTable(Of tbDaaCabecera)().InsertOnSubmit(header)
				dc.SubmitChanges()
			End Using

			' A new context reads everything back from the database, so 750.125 and the time of
			' day must survive the round trip unchanged.
			Using dc As New DataContext(connection)
				Dim header As tbDaaCabecera = dc.GetTable(Of tbDaaCabecera)().Single(Function(h) h.NDaa = "DAA-1")
				Dim line As tbDaaLinea = header.tbDaaLinea.Single()
				Assert.Equal(id, header.IDDaa)
				Assert.True(header.TestEMCS)
				Assert.Equal(New Date(2026, 12, 15, 10, 30, 0), header.FechaPreparacion.Value)
				Assert.Equal(750.125D, line.Volumen_litros.Value)
				Assert.Equal("7", line.tbDaaLineaOperacion.Single().CodigoManipulacionVitivinicola)
				Assert.Equal(3, line.tbDaaLineaPaquete.Single().NumeroBultos.Value)
				Assert.Equal("1", header.tbDaaDetalleTransporte.Single().UnidadTransporte)
				Assert.Equal("INV-9", header.tbDaaDetalleDocumento.Single().ReferenciaDoc)
				header.Expedidor = "Bodega"
				line.Descripcion = "Red wine"
				' The control row is deleted through its own table; the third context checks that
				' the table is then empty.
				dc.GetTable(Of tbDaaControlEMCS)().DeleteOnSubmit(header.tbDaaControlEMCS.Single())
				dc.SubmitChanges()
			End Using

			Using dc As New DataContext(connection)
				Dim header As tbDaaCabecera = dc.GetTable(Of tbDaaCabecera)().Single(Function(h) h.IDDaa = id)
				Assert.Equal("Bodega", header.Expedidor)
				Assert.Equal("Red wine", header.tbDaaLinea.Single().Descripcion)
				Assert.Empty(dc.GetTable(Of tbDaaControlEMCS)())
			End Using
		End Using
	End Sub

	<Fact>
	Public Sub UpdateOfARowChangedMeanwhileConflicts()
		Using connection As StandInConnection = TestDatabase.Open("Cyrinex", "Lornezo", "Business", "EMCS", "EMCS.sql")
			Using dc As New DataContext(connection)
				dc.GetTable(Of tbDaaCabecera)().InsertOnSubmit(New tbDaaCabecera With {.IDDaa = Guid.NewGuid(), .NDaa = "DAA-2"})
				dc.SubmitChanges()
			End Using
			' Two contexts on the same connection each track their own copy of the one row.
			Using mine As New DataContext(connection), theirs As New DataContext(connection)
				Dim myHeader As tbDaaCabecera = mine.GetTable(Of tbDaaCabecera)().Single()
				theirs.GetTable(Of tbDaaCabecera)().Single().Destinatario = "Theirs"
				' theirs changes Destinatario and submits first.
				theirs.SubmitChanges()

				myHeader.Expedidor = "Mine"
				' mine still holds the row as read before that update, so its change to Expedidor
				' finds the row changed and SubmitChanges throws.
				Assert.Throws(Of ChangeConflictException)(Sub() mine.SubmitChanges())
			End Using
		End Using
	End Sub
End Class
