/*
 * Wraps an IMAP command response and converts the space-separated text from cts() into a list of
 * long ids.
 */
using System;
using System.Collections.Generic;
using Jalmetix.Client.IMAP;

internal class ImapSearchResponse : ImapCommandResponse
{
    public ImapSearchResponse( Jalmetix.Client.IMAP.ImapResponse response, string command ) : base( response, command ) { }

    public List<long> ParseSearchIds()
    {
        List<long> ret = new List<long>();

        string result = cts();

        // Null or empty text yields an empty list instead of parsing.
        if( string.IsNullOrEmpty( result ) )
        {
            return ret;
        }

        // Trimming first keeps edge spaces from producing empty tokens, so " 4 17 " parses to 4
        // and 17.
        string[] ids = result.Trim().Split( ' ' );
        foreach( string id in ids )
        {
            ret.Add( long.Parse( id ) );
        }
        return ret;
    }
}
