/// <summary>
/// Prints a fixed name from a static field, then a newline.
/// </summary>
public class Teste {
 private static string s;

 public static void Main() {
  s = "fulano";
  System.Console.Write(s);
  System.Console.Write('\n');
 }
}
