/*
 * Checks that the event providers named by ComEventInterfaceAttribute on IMachineEvents_Event and
 * IPartProgramEvents_Event deliver events fired through ConnectionPointContainer to delegate
 * handlers. Each test builds a container, creates a provider over it as the runtime would, and
 * attaches handlers. It then fires source-interface calls on every advised sink and checks the
 * handler arguments and the cookies still advised.
 */
namespace PCDLRN.Tests
{
    using System;
    using System.Runtime.InteropServices;
    using PCDLRN.Stubs;
    using Xunit;

    public class EventProviderTests
    {
        /// <summary>
        /// An empty Command lets the test check by reference that the very object sent reaches the
        /// handler.
        /// </summary>
        private sealed class ExecutedCommand : Command
        {
        }

        // As the runtime does: the provider that the _Event interface names, given the connection point container.
        private static T Subscribe<T>(ConnectionPointContainer container)
        {
            // If T lacks the attribute, attribute is null and the next line throws.
            var attribute = (ComEventInterfaceAttribute)Attribute.GetCustomAttribute(typeof(T), typeof(ComEventInterfaceAttribute));
            return (T)Activator.CreateInstance(attribute.EventProvider, container);
        }

        [Fact]
        public void MachineEventsReachTheirHandlersUntilRemoved()
        {
            var container = new ConnectionPointContainer();
            IMachineEvents_Event machine = Subscribe<IMachineEvents_Event>(container);
            double[] hit = null;
            int hits = 0, errors = 0;
            string message = null;
            int errorType = 0;
            IMachineEvents_LearnHitEventHandler learnHit = (x, y, z, i, j, k) => { hits++; hit = new[] { x, y, z, i, j, k }; };
            machine.LearnHit += learnHit;
            machine.ErrorMsg += (msg, type) => { errors++; message = msg; errorType = type; };

            // Each added handler was advised as its own sink, so Fire calls LearnHit on both
            // sinks, but only learnHit's sink reaches a handler, so hits becomes 1.
            container.Fire<IMachineEvents>(sink => sink.LearnHit(1.5, -2, 3, 0, 0, 1));
            container.Fire<IMachineEvents>(sink => sink.ErrorMsg("probe crash", 7));

            Assert.Equal(new[] { 1.5, -2, 3, 0, 0, 1 }, hit);
            Assert.Equal(Tuple.Create(1, 1, "probe crash", 7), Tuple.Create(hits, errors, message, errorType));
            int[] cookies = container.Cookies<IMachineEvents>();
            Assert.Equal(2, cookies.Length);

            // Unadvises learnHit's sink, so the next LearnHit reaches nothing while ErrorMsg still
            // counts: errors goes to 2, and only cookies[1] remains.
            machine.LearnHit -= learnHit;
            container.Fire<IMachineEvents>(sink => sink.LearnHit(9, 9, 9, 1, 0, 0));
            container.Fire<IMachineEvents>(sink => sink.ErrorMsg("again", 8));

            Assert.Equal(1, hits);
            Assert.Equal(Tuple.Create(2, "again", 8), Tuple.Create(errors, message, errorType));
            Assert.Equal(new[] { cookies[1] }, container.Cookies<IMachineEvents>());
        }

        [Fact]
        public void RemovingAHandlerThatWasNeverAddedUnadvisesNothing()
        {
            var container = new ConnectionPointContainer();
            IMachineEvents_Event machine = Subscribe<IMachineEvents_Event>(container);
            machine.RMS += rms => { };
            machine.Command += code => { };

            // A new lambda is a different delegate from the one added, and FeatureID never had a
            // handler, so neither removal unadvises anything.
            machine.RMS -= rms => { };
            machine.FeatureID -= id => { };

            Assert.Equal(2, container.Cookies<IMachineEvents>().Length);
        }

        [Fact]
        public void PartProgramEventsReachTheirHandlersAndReadCncVarGivesItsValueBack()
        {
            var container = new ConnectionPointContainer();
            IPartProgramEvents_Event partProgram = Subscribe<IPartProgramEvents_Event>(container);
            int started = 0;
            Command executed = null;
            int executedArm = 0;
            int readIndex = 0;
            partProgram.OnStartExecution += () => started++;
            partProgram.OnObjectExecuted2 += (command, arm) => { executed = command; executedArm = arm; };
            // Fire passes read by ref to the out parameter, so index 4 yields 4 * 2.5 = 10.0.
            partProgram.OnReadCncVar += (int index, out double value) => { readIndex = index; value = index * 2.5; };

            var sent = new ExecutedCommand();
            double read = 0;
            container.Fire<IPartProgramEvents>(sink => sink.OnStartExecution());
            container.Fire<IPartProgramEvents>(sink => sink.OnObjectExecuted2(sent, 2));
            container.Fire<IPartProgramEvents>(sink => sink.OnReadCncVar(4, ref read));

            Assert.Equal(1, started);
            Assert.Same(sent, executed);
            Assert.Equal(2, executedArm);
            Assert.Equal(4, readIndex);
            Assert.Equal(10.0, read);
        }
    }
}
