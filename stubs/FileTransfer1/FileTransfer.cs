// Stand-in for the outside FileTransfer1 library, which can't be had here: Form1 only constructs it.
namespace FileTransfer1
{
    public class FileTransfer
    {
        public FileTransfer()
        {
        }
    }
}
