namespace GALVONIA.WelraNor.CMC.HTTPd
{
	using System;

	using GALVONIA.WelraNor.CMC.HTTPd;
	using GALVONIA.WelraNor.CMC.Resources;
	using GALVONIA.WelraNor.CMC.Service;

	using GALVONIA.WelraNor.DataLayer;

	using GALVONIA.WelraNor.Hermes;
	using GALVONIA.WelraNor.Hermes.Maintenance;
	using GALVONIA.WelraNor.Utils;
	using GALVONIA.WelraNor.Utils.Hermes;

	/// <summary>
	/// Delegate used to handle incoming requests
	/// </summary>
	internal delegate void RequestReceivedEvent(HttpRequest req, HttpResponse resp);
}
