using System;
using Test;

// Reads the other-contacts XML file named on the command line and prints the names in each contacts row.
class Program {
    static void Main(string[] args) {
        OtherContacts ds = new OtherContacts();
        ds.ReadXml(args[0]);
        for (int i = 0; i < ds.contacts.Count; i++) {
            Console.WriteLine("contacts {0}", i + 1);
            foreach (OtherContacts.contactRow contact in ds.contacts[i].GetcontactRows()) {
                Console.WriteLine("  {0} {1}", contact["firstname"], contact["lastname"]);
            }
        }
    }
}
