/*
 * Declares one FiscalControl per FiscalControlID, each wrapping the single matching version
 * instance from FiscalControlVersion_Set, so reading any field here first runs that class's static
 * constructor. Only NOCONTROL has FiscalControlEnabled false, and its Name delegate returns an
 * empty string. Every Name is a lambda, so each call returns its literal afresh.
 */
namespace VellaLio.Taxes;

public static class FiscalControl_Set
{
	public static FiscalControl NOCONTROL =
		new()
		{
			ID = FiscalControlID.NONE,
			FiscalControlEnabled = false,
			Name = () => "",
			Versions = [FiscalControlVersion_Set.NOCONTROL_1_0]
		};

	public static FiscalControl VERIFACTU =
		new()
		{
			ID = FiscalControlID.VERIFACTU,
			FiscalControlEnabled = true,
			Name = () => "Verifactu",
			Versions = [FiscalControlVersion_Set.VERIFACTU_1_0]
		};

	public static FiscalControl TICKETBAI_ARABA =
		new()
		{
			ID = FiscalControlID.TBAI_ARABA,
			FiscalControlEnabled = true,
			Name = () => "TicketBAI Araba",
			Versions = [FiscalControlVersion_Set.TBAI_ARABA_1_2_2]
		};

	public static FiscalControl TICKETBAI_BIZKAIA =
		new()
		{
			ID = FiscalControlID.TBAI_BIZKAIA,
			FiscalControlEnabled = true,
			Name = () => "TicketBAI Bizkaia",
			Versions = [FiscalControlVersion_Set.TBAI_BIZKAIA_1_2_2]
		};

	public static FiscalControl TICKETBAI_GIPUZKOA =
		new()
		{
			ID = FiscalControlID.TBAI_GIPUZKOA,
			FiscalControlEnabled = true,
			Name = () => "TicketBAI Gipuzkoa",
			Versions = [FiscalControlVersion_Set.TBAI_GIPUZKOA_1_2_2]
		};
}
