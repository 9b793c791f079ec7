/*
 * Maps ISBN strings to book titles in a dictionary, prints every pair, removes two entries by key
 * and prints the remaining three, then waits for input.
 */
using System;
using System.Collections.Generic;

namespace Dictionary
{
    internal static class Module1
    {
        [STAThread]
        public static void Main()
        {
            Dictionary<string, string> books = new Dictionary<string, string>();
            // Add throws on a duplicate key, so each ISBN here must be unique.
            books.Add("9786162620195", "InDesign");
            books.Add("9786162622427", "HTML5");
            books.Add("9786162621062", "Photoshop");
            books.Add("9786162621154", "Illustrator");
            books.Add("9786162623387", "Office 2016");
            Console.WriteLine("Table Of Books");
            Console.WriteLine();
            foreach (KeyValuePair<string, string> keyValuePair in books)
                Console.WriteLine("ISBN : {0}, Book Name = {1}", keyValuePair.Key, keyValuePair.Value);
            Console.WriteLine("Table Of Books");
            // Remove returns false instead of throwing if the key is absent.
            books.Remove("9786162622427");
            books.Remove("9786162621154");
            foreach (KeyValuePair<string, string> keyValuePair in books)
                Console.WriteLine("ISBN : {0}, Book Name = {1}", keyValuePair.Key, keyValuePair.Value);
            // Holds the console open until Enter is pressed.
            Console.ReadLine();
        }
    }
}
