/*
 * Describes command-line options: each pairs an option name and a description with an async method
 * to call. The file also reads name=value options from an argument array.
 */
using System;
using System.Threading.Tasks;
using System.Linq;
using System.Collections.Generic;

namespace Pelvenor.CourseMaterialsPortal.Business.Helpers
{
  public class Arg
  {
    public delegate Task Del(string[] args);

    public Del MethodToCall { get; set; }
    public string Argument { get; set; }
    public string Description { get; set; }

    public Arg(string arg, string desc, Del methodToCall)
    {
      this.Argument = arg;
      this.Description = desc;
      MethodToCall = methodToCall;
    }


    public static void PrintArguments(List<Arg> args)
    {
      foreach (Arg a in args)
      {
        Console.WriteLine("\t" + a.Argument + " -" + a.Description);
      }
    }
    /// <summary>
    /// Lowercases the name and takes the first argument that contains it, then strips spaces and
    /// the name= prefix. For "Term" and {"term=2101"} it returns "2101"; with no match it returns
    /// null.
    /// </summary>
    public static string GetArgument(string[] args, string argToFind)
    {
      argToFind = argToFind.ToLower();
      var foundArg = args.FirstOrDefault(x => x.Contains(argToFind));
      if (foundArg == null)
      {
        return null;
      }
      foundArg = foundArg.Replace(" ", "");
      foundArg = foundArg.Replace(argToFind + "=", "");
      return foundArg;
    }

  }
}
