namespace Jalmetix.Mail.Html2Text
{
	using System;

	/// <summary>
	/// HtmlException public class is an Exception-derived public class
	/// that defines what a HTML-specific exception looks like.
	/// </summary>
	[Serializable()] 
	public class HtmlException : Exception
	{
		/// <summary>
		/// HtmlException Constructor
		/// </summary>
		internal HtmlException(String message):base(message)
		{}


		/// <summary>
		/// HtmlException Constructor
		/// </summary>
		internal HtmlException(String message,Exception exception):base(message,exception)
		{}
	}
}
