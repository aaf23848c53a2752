/*
 * Lists the transfer modes a COM client can select, with 0 meaning unknown.
 */
namespace landeDex {
    
    
    [System.Runtime.InteropServices.GuidAttribute("127433A3-98B9-47BD-B92B-8A5DDD44D8FA")]
    public enum nb_TransferType {
        nb_ASCII = 1,
        nb_Binary = 2,
        nb_Unknown = 0,
    }
}
