namespace PCDLRN.Tests
{
    using System;
    using System.Reflection;
    using Xunit;

    public class InteropDeclarationTests
    {
        // A late-bound caller indexes the collection through the member that DefaultMember names.
        [Theory]
        [InlineData(typeof(IBundledStations))]
        [InlineData(typeof(BundledStationsClass))]
        public void BundledStationsDefaultMemberYieldsABundledStation(Type collection)
        {
            string name = collection.GetCustomAttribute<DefaultMemberAttribute>().MemberName;
            Assert.Equal(typeof(BundledStation), collection.GetMethod(name).ReturnType);
        }
    }
}
