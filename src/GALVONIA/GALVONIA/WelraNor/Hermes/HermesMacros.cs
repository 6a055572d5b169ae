/*
 * Declares the macro contracts. A macro has an optional id and target path, is written under an
 * id, and carries typed commands. IMacros runs macros by object or id and creates typed macros;
 * the internal form adds printer macros and form loading.
 */
namespace GALVONIA.WelraNor.Hermes
{
	using GALVONIA.WelraNor.Utils;
	using GALVONIA.WelraNor.Utils.Hermes;

	using GALVONIA.WelraNor.Hermes.Commands;

	using System;

	public interface IMacro
	{
		string	TargetPath
		{ get; }

		/// <summary>
		/// The id is nullable, so a macro may have none; check HasValue before use.
		/// </summary>
		int?	ID
		{ get; }

		void	Write(int macroId);
		void	Write(int macroId, string targetPath);
	}

	public interface IMacro<CMD_TYPE> : IMacro
	{
		CMD_TYPE	Commands
		{ get; }
	}


	public interface IMacros
	{
		void SetMacroResourcePath(string path);

		void RunMacro(IMacro macro);
		void RunMacro(int macroID);

		IMacro<CMD_TYPE> CreateMacro<CMD_TYPE>();
	}

	internal interface IMacrosInternal : IHermesService, IDisposable, IMacros
	{
		void SetPrinterMacroResourcePath(string path);

		void RunPrinterMacro(int macroID);
		void LoadForm(int formID);
	}

}
