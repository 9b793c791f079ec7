/*
 * Runs the Dictionary program's entry point with console output captured and one newline as input,
 * then checks the printed book listings: five books in a fixed order, then the three left after
 * HTML5 and Illustrator are removed.
 */
using System;
using System.IO;
using System.Reflection;
using Xunit;

namespace Dictionary.Tests
{
    public class Module1Tests
    {
        [Fact]
        public void ListsFiveBooksThenTheThreeLeftAfterRemovingTwo()
        {
            // The console streams are saved so the finally block can restore them even if Main
            // throws.
            TextWriter output = Console.Out;
            TextReader input = Console.In;
            StringWriter written = new StringWriter();
            try
            {
                Console.SetOut(written);
                Console.SetIn(new StringReader(Environment.NewLine));
                // Module1 is internal, as the program has it: run its Main as the runtime does.
                Assembly.Load("Dictionary").EntryPoint.Invoke(null, null);
            }
            finally
            {
                Console.SetOut(output);
                Console.SetIn(input);
            }
            // Text before the first heading becomes element 0, so two headings give three parts.
            string[] listings = written.ToString().Split(new[] { "Table Of Books" }, StringSplitOptions.None);
            Assert.Equal(3, listings.Length);
            string[] first = { "InDesign", "HTML5", "Photoshop", "Illustrator", "Office 2016" };
            // IndexOf returns -1 for a missing name, and -1 is never greater than at, so a missing
            // book fails the check.
            int at = -1;
            foreach (string name in first)
            {
                int next = listings[1].IndexOf("Book Name = " + name);
                Assert.True(next > at, name + " out of order in the first listing");
                at = next;
            }
            Assert.Contains("ISBN : 9786162622427, Book Name = HTML5", listings[1]);
            foreach (string name in new[] { "InDesign", "Photoshop", "Office 2016" })
                Assert.Contains("Book Name = " + name, listings[2]);
            Assert.DoesNotContain("HTML5", listings[2]);
            Assert.DoesNotContain("Illustrator", listings[2]);
        }
    }
}
