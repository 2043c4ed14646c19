/*
 * Wraps a connected NetworkStream as a line-based text channel: commands go out as ASCII lines
 * ending in "\n", and replies come back a line at a time through a StreamReader. A single timeout
 * governs both reads and writes.
 */
using System.Net.Sockets;
using System.IO;
using System.Text;

namespace MelmeTor.RtdServer
{
    public class CommandStream
    {
        protected NetworkStream baseStream = null;
        protected StreamReader baseStreamReader =null;

        public CommandStream(NetworkStream _stream, int timeoutMilliseconds)
        {
            baseStream = _stream;
            baseStreamReader = new StreamReader(_stream);

            baseStream.ReadTimeout = timeoutMilliseconds;
            baseStream.WriteTimeout = timeoutMilliseconds;
        }

        public void WriteLine(string command)
        {            
            // Under Encoding.ASCII, characters outside ASCII become '?'. The write is flushed at
            // once so the server has the command before the next ReadLine waits for its reply.
            byte[] bytes = System.Text.Encoding.ASCII.GetBytes(command + '\n');
            baseStream.Write(bytes, 0, bytes.Length);
            baseStream.Flush();
        }

        public string ReadLine()
        {
            return baseStreamReader.ReadLine();
        }

        public void Close()
        {
            baseStreamReader.Close();
            baseStream.Close();
        }
    }
}
