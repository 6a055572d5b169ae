/*
 * Marks a method as a request handler for URLs matching a regular expression under GET or POST,
 * defaulting to GET.
 */
using System;
using System.Text.RegularExpressions;

namespace GALVONIA.WelraNor.CMC.REST.Attributes
{
	[AttributeUsage(AttributeTargets.Method)]
	class Handler : Attribute
	{
		public enum MethodType{GET, POST};

		public readonly Regex regexp;
		public readonly MethodType methodType;

		public Handler(string url, MethodType methodType)
		{
			// Unless the pattern contains anchors, it can match anywhere in the URL.
			this.regexp = new Regex(url);
			this.methodType = methodType;
		}

		public Handler(string url) : this(url, MethodType.GET)
		{
		}
	}

}
