/*
 * Holds a package name and an optional class name and formats them as one string. The public
 * constructor requires both names. The internal constructor leaves the class null, and ToString
 * then returns the package alone, for example "pkg" instead of "pkg/Main".
 */
using System;

namespace GALVONIA.WelraNor.Hermes.Android
{
	public class ComponentName
	{
		readonly private string _packageName;
		readonly private string _className;

		public ComponentName(string packageName, string className)
		{
			if (packageName == null)
				throw new System.ArgumentNullException("packageName");

			if (className == null)
				throw new System.ArgumentNullException("className");

			_packageName = packageName;
			_className = className;
		}

		internal ComponentName(string packageName)
		{
			_packageName = packageName;
		}

		public string PackageName
		{
			get { return _packageName; }
		}

		public string ClassName
		{
			get { return _className; }
		}

		public override string ToString()
		{
			if (_className != null) return _packageName + "/" + _className;
			return _packageName;
		}

	}
}
