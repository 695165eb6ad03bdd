/*
 * Prints a fixed sequence of lines that exercises static fields, a float accumulator, helper calls
 * and stepping an enum with ++ and --. Main sets the shared statics and then reads them back.
 * Between its two prints of m, teste2 changes m. Each check writes 1 or 0, followed by a newline.
 */
using System;
class program6
{
/// <summary>
/// The members take the default values 0, 1 and 2, so ++ and -- move x between neighbouring
/// members.
/// </summary>
enum merda
    {
      HARRYPOTTER,
      SUSHI,
      ECLIPSE
    }
    static int m = 0;
    static string s2;
    static float f;
    static string  aah;
    static string s1;
    static bool b;
    static merda x;
    static public void Main()
    {
      s1 = "aah";
      System.Console.Write(s1);
      System.Console.Write('\n');
      // teste returns "ab" for any argument, so x is always SUSHI here and the later SUSHI check
      // prints 1.
      if (teste(1) == "ab")
      { x = merda.SUSHI; }
      else { x = merda.HARRYPOTTER; }
      f = 5;
      System.Console.Write(f);
      System.Console.Write('\n');
      b = true;
      if (b)
      {
          System.Console.Write(1);
      }
      else
      {
          System.Console.Write(0);
      }
      System.Console.Write('\n');
      m = 10;
      // Runs for i = 2 through 10, nine passes, so f goes from 5 to 5 + 27 = 32.
      for (int i = 2; i <= m; i++)
      {
          f = f + (3);
      }
      System.Console.Write(m);
      System.Console.Write('\n');
      // Raises m from 10 to 11, so the next print shows 11 while f still shows 32.
      teste2();
      System.Console.Write(m);
      System.Console.Write('\n');
      System.Console.Write(f);
      System.Console.Write('\n');
      if (x == merda.SUSHI)
      {
          System.Console.Write(1);
      }
      else
      {
          System.Console.Write(0);
      }
      System.Console.Write('\n');
      // laGaltalio adds 2 to zallanor's a + 1, so 21 prints 24.
      System.Console.Write(laGaltalio(21));
      System.Console.Write('\n');
      x = merda.SUSHI;
      if (x == merda.HARRYPOTTER)
      {
          System.Console.Write(1);
      }
      else
      {
          System.Console.Write(0);
      }
      System.Console.Write('\n');
      // SUSHI (1) minus one gives HARRYPOTTER (0), so the next check prints 1.
      if (x != merda.HARRYPOTTER)
      {
          x--;
      }
      if (x == merda.HARRYPOTTER)
      {
          System.Console.Write(1);
      }
      else
      {
          System.Console.Write(0);
      }
      System.Console.Write('\n');
      // This guard is false now, so x stays at HARRYPOTTER instead of dropping below 0, and 1
      // prints again.
      if (x != merda.HARRYPOTTER)
      {
          x--;
      }
      if (x == merda.HARRYPOTTER)
      {
          System.Console.Write(1);
      }
      else
      {
          System.Console.Write(0);
      }
      System.Console.Write('\n');
      x = merda.SUSHI;
      if (x == merda.ECLIPSE)
      {
          System.Console.Write(1);
      }
      else
      {
          System.Console.Write(0);
      }
      System.Console.Write('\n');
      // SUSHI plus one gives ECLIPSE, and the later guard stops x from stepping past it.
      if (x != merda.ECLIPSE)
      {
          x++;
      }
      if (x == merda.ECLIPSE)
      {
          System.Console.Write(1);
      }
      else
      {
          System.Console.Write(0);
      }
      System.Console.Write('\n');
      if (x != merda.ECLIPSE)
      {
          x++;
      }
      if (x == merda.ECLIPSE)
      {
          System.Console.Write(1);
      }
      else
      {
          System.Console.Write(0);
      }
      System.Console.Write('\n');
    }
    static public int zallanor(int a)
    {
      return 1 + a;
    }
    static public int laGaltalio(int a)
    {
      return 2 + zallanor(a);
    }
    static public void teste2()
    {
      m = m + 1;
    }
    static public string teste(int m)
    {
      return "ab";
    }
}
